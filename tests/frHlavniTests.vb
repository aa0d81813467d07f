' All tests stay in this one class, so that xunit runs them one after another on one thread.
Public Class frHlavniTests

    ''' <summary>
    ''' Shows the form without a modal loop, so its controls exist and PerformClick or property
    ''' changes run their handlers at once, on this thread.
    ''' </summary>
    Private Shared Function Ukaz() As frHlavni
        Dim f As New frHlavni
        f.Show()
        Return f
    End Function

    ' Once the next modal loop runs, hands the first visible form other than krome to akce.
    Private Shared Sub Odpovez(krome As Form, akce As Action(Of Form))
        ' The timer ticks only while a message loop runs, so it fires inside the ShowDialog loop
        ' opened by the menu click that follows, not before. If no other form is visible, it keeps
        ' polling every 200 ms.
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' When krome is Nothing, as in Konec, any visible open form
                               ' qualifies, including the one shown by ShowDialog.
                               For Each okno As Form In Application.OpenForms
                                   If okno IsNot krome AndAlso okno.Visible Then
                                       ' The timer is disposed before akce runs, so the action
                                       ' happens exactly once, even if akce opens another modal
                                       ' loop that would keep the timer ticking.
                                       t.Dispose()
                                       akce(okno)
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' Under Mono a file dialog answered only by setting DialogResult to OK returns Cancel,
    ' and the colour dialog has no AcceptButton.
    Private Shared Sub Potvrd(f As Form)
        Odpovez(f, Sub(d)
                       ' Clicking the AcceptButton lets the dialog confirm through its own path.
                       ' Forms without one get DialogResult OK set directly.
                       If d.AcceptButton Is Nothing Then d.DialogResult = DialogResult.OK Else d.AcceptButton.PerformClick()
                   End Sub)
    End Sub

    Private Shared Sub Zrus(f As Form)
        ' Setting DialogResult closes the modal form, so the ShowDialog call in the menu handler
        ' returns Cancel.
        Odpovez(f, Sub(d) d.DialogResult = DialogResult.Cancel)
    End Sub

    <Fact>
    Public Sub Tlacitko()
        ' Each test opens its own form through this helper and disposes it with Using, so no form
        ' state carries from one test to the next.
        Using f = Ukaz()
            f.tlTlacitko.PerformClick()
            Assert.Equal("Stiskli jste tlačítko.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZaskrtavaciPolicko()
        Using f = Ukaz()
            ' Each change of Checked runs the handler, which sets both the status text and the
            ' box's own caption.
            f.cbCheckBox.Checked = True
            Assert.Equal("Zaškrtli jste zaškrtávací políčko.", f.slInfo.Text)
            Assert.Equal("Odškrtněte", f.cbCheckBox.Text)
            f.cbCheckBox.Checked = False
            Assert.Equal("Odškrtli jste zaškrtávací políčko.", f.slInfo.Text)
            Assert.Equal("Zaškrtněte", f.cbCheckBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TlacitkaVolby()
        Using f = Ukaz()
            f.rbPrvni.PerformClick()
            Assert.Equal("Zvolili jste Výborně.", f.slInfo.Text)
            f.rbDruhy.PerformClick()
            Assert.Equal("Zvolili jste Velmi dobře.", f.slInfo.Text)
            f.rbTreti.PerformClick()
            Assert.Equal("Zvolili jste Dobře.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Roletka()
        Using f = Ukaz()
            f.cbCombo.SelectedItem = "Modrá"
            Assert.Equal("Modrá je vámi vybraná barva.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Posuvnik()
        Using f = Ukaz()
            ' The three values cover three cases. At 40 the status shows a percentage, at 81 it
            ' shows the right-end text and at 0 the left-end text; the progress bar copies the
            ' value each time.
            f.sbScrollBar.Value = 40
            Assert.Equal("Posuvník je na 40 %.", f.slInfo.Text)
            Assert.Equal(40, f.pbProgress.Value)
            f.sbScrollBar.Value = 81
            Assert.Equal("Posuvník je úplně vpravo.", f.slInfo.Text)
            Assert.Equal(81, f.pbProgress.Value)
            f.sbScrollBar.Value = 0
            Assert.Equal("Posuvník je úplně vlevo.", f.slInfo.Text)
            Assert.Equal(0, f.pbProgress.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Citac()
        Using f = Ukaz()
            f.udCitac.Value = 7
            Assert.Equal("Na čítači jste nastavili hodnotu 7.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Seznam()
        Using f = Ukaz()
            f.lbSeznam.SelectedItem = "Sýry"
            Assert.Equal("Ze seznamu jste vybrali: Sýry", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kalendar()
        ' The expected text has a Czech weekday name and day.month.year order, so it depends on
        ' the thread culture. The old culture is restored in Finally because the tests share one
        ' thread.
        Dim kultura = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
        Try
            Using f = Ukaz()
                f.tcZalozky.SelectedTab = f.tpZalozka2
                f.mcKalendar.SetDate(New Date(2026, 12, 15))
                Assert.Equal("Vybrali jste datum: úterý 15.12.2026", f.slInfo.Text)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    <Fact>
    Public Sub TextovyCitac()
        ' Under Mono a mouse click on the up-down's parts does not raise the control's own Click.
        Dim vyvolej = Sub(f As frHlavni, udalost As String)
                          ' The status is cleared first, so the assert proves that this event set
                          ' the text and not DownButton or the previous call.
                          f.slInfo.Text = ""
                          ' OnClick and OnDoubleClick are protected on Control, so they are
                          ' reached by reflection with Instance and NonPublic flags. Invoking them
                          ' raises the Click and DoubleClick events on the up-down directly.
                          GetType(Control).GetMethod(udalost, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.udZnacky, {EventArgs.Empty})
                          Assert.Equal("Vybrali jste značku Bavorské motorářské závody", f.slInfo.Text)
                      End Sub
        Using f = Ukaz()
            ' Moves the up-down's selection, which both events then report.
            f.udZnacky.DownButton()
            vyvolej(f, "OnClick")
            vyvolej(f, "OnDoubleClick")
        End Using
    End Sub

    <Fact>
    Public Sub MenuNovyAOtevrit()
        Using f = Ukaz()
            f.NovýToolStripMenuItem.PerformClick()
            Assert.Equal("Z hlavního menu Soubor jste zvolili Nový.", f.slInfo.Text)
            f.OtevřítToolStripMenuItem.PerformClick()
            Assert.Equal("Z hlavního menu Soubor jste zvolili Otevřít.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MenuUlozit()
        Using f = Ukaz()
            ' A random name under the temp folder gives the dialog a preset file name, which the
            ' handler echoes in its status text.
            f.sfUlozit.FileName = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            ' Potvrd must be armed before PerformClick, because the click blocks in ShowDialog
            ' until the timer answers from inside that loop.
            Potvrd(f)
            f.UložitToolStripMenuItem.PerformClick()
            Assert.Equal("Vybrali jste soubor " & f.sfUlozit.FileName, f.slInfo.Text)
            ' On the cancel path FileName keeps its old value, but the status text reports
            ' cancelling instead.
            Zrus(f)
            f.UložitToolStripMenuItem.PerformClick()
            Assert.Equal("Formulář pro výběr souboru jste stornovali.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MenuSlozka()
        Using f = Ukaz()
            f.fbSlozka.SelectedPath = Path.GetTempPath()
            Potvrd(f)
            f.SložkaToolStripMenuItem.PerformClick()
            Assert.Equal("Vybrali jste složku " & f.fbSlozka.SelectedPath, f.slInfo.Text)
            Zrus(f)
            f.SložkaToolStripMenuItem.PerformClick()
            Assert.Equal("Formulář pro výběr složky jste stornovali.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MenuBarva()
        Using f = Ukaz()
            ' Colours are compared by ToArgb because Color equality also compares the colour's
            ' name and known-colour state, not just its components.
            f.cdBarvy.Color = Color.Blue
            Potvrd(f)
            f.BarvaToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Blue.ToArgb, f.lbBarva.BackColor.ToArgb)
            Assert.Equal(Color.Blue.ToArgb, f.pbProgress.ForeColor.ToArgb)
            Assert.Equal("Vybrali jste barvu " & f.cdBarvy.Color.ToString, f.slInfo.Text)
            ' Green is preset and then cancelled. The background staying Blue shows that
            ' cancelling applies nothing.
            f.cdBarvy.Color = Color.Green
            Zrus(f)
            f.BarvaToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Blue.ToArgb, f.lbBarva.BackColor.ToArgb)
            Assert.Equal("Formulář pro výběr barvy jste stornovali.", f.slInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Konec()
        ' Opens a fresh form modally. With krome as Nothing, the callback runs on the form itself
        ' once it is visible, so the notify icon's state is read after loading. The callback then
        ' clicks the chosen exit item. Afterwards the icon must be hidden, and the ShowDialog
        ' result is returned.
        Dim ukonci = Function(polozka As Func(Of frHlavni, ToolStripMenuItem)) As DialogResult
                         Using f As New frHlavni
                             Dim ikonaPoNacteni As Boolean
                             Odpovez(Nothing, Sub(h)
                                                  ikonaPoNacteni = f.niOznameni.Visible
                                                  polozka(f).PerformClick()
                                              End Sub)
                             Dim vysledek = f.ShowDialog()
                             Assert.True(ikonaPoNacteni)
                             Assert.False(f.niOznameni.Visible)
                             Return vysledek
                         End Using
                     End Function
        ' The two exit items close the form with different results: the first with OK, the second
        ' with Cancel.
        Assert.Equal(DialogResult.OK, ukonci(Function(f) f.KonecToolStripMenuItem))
        Assert.Equal(DialogResult.Cancel, ukonci(Function(f) f.KonecToolStripMenuItem1))
    End Sub

End Class
