''' <summary>
''' Windows Forms demo form where each control's handler reports the user's action as a Czech
''' sentence in the shared status label slInfo, so the label always shows the most recent event. The
''' scroll bar also drives the progress bar through sbInfo, and the colour dialog recolours that
''' progress bar and a label. The save, folder and colour menu items open their dialogs modally and
''' report either the choice or the cancellation. The notification icon is shown on load and hidden
''' in FormClosing, so every way of closing the form hides it.
''' </summary>
Public Class frHlavni

    Private Sub frHlavni_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        niOznameni.Visible = True
    End Sub

    ' Klik na tlačítko
    Private Sub tlTlacitko_Click(sender As Object, e As EventArgs) Handles tlTlacitko.Click
        slInfo.Text = "Stiskli jste tlačítko."
    End Sub

    ' Klik na zaškrtávací políčko
    Private Sub cbCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles cbCheckBox.CheckedChanged
        ' CheckedChanged fires for both states, so the caption is flipped to invite the opposite
        ' action.
        If cbCheckBox.Checked Then
            slInfo.Text = "Zaškrtli jste zaškrtávací políčko."
            cbCheckBox.Text = "Odškrtněte"
        Else
            slInfo.Text = "Odškrtli jste zaškrtávací políčko."
            cbCheckBox.Text = "Zaškrtněte"
        End If
    End Sub

    ' Klik na tlačítko volby
    Private Sub rbPrvni_Click(sender As Object, e As EventArgs) Handles rbPrvni.Click
        slInfo.Text = "Zvolili jste Výborně."
    End Sub

    ' Klik na tlačítko volby
    Private Sub rbDruhy_Click(sender As Object, e As EventArgs) Handles rbDruhy.Click
        slInfo.Text = "Zvolili jste Velmi dobře."
    End Sub

    ' Klik na tlačítko volby
    Private Sub rbTreti_Click(sender As Object, e As EventArgs) Handles rbTreti.Click
        slInfo.Text = "Zvolili jste Dobře."
    End Sub

    ' Vybrana barva v roletce
    Private Sub cbCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCombo.SelectedIndexChanged
        slInfo.Text = cbCombo.Text & " je vámi vybraná barva."
    End Sub

    ' Posouvání posuvníkem
    Private Sub sbScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles sbScrollBar.Scroll
        ' Scroll covers dragging by the user, while the ValueChanged handler below also covers
        ' values set by code; both rebuild the same message.
        sbInfo()
    End Sub

    ' Nastavení hodnoty posuvníku programem
    Private Sub sbScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles sbScrollBar.ValueChanged
        sbInfo()
    End Sub

    ' Informace o posuvníku a ukazateli průběhu
    Private Sub sbInfo()
        Dim pozice As Integer = sbScrollBar.Value
        ' pocet counts every position from Minimum to Maximum inclusive, and limit is the highest
        ' value the thumb can reach by dragging. For example, with Minimum 0, Maximum 109 and
        ' LargeChange 10, pocet is 110 and limit is 100.
        Dim pocet As Integer = sbScrollBar.Maximum - sbScrollBar.Minimum + 1
        Dim limit As Integer = pocet - sbScrollBar.LargeChange
        Dim vysledek As String
        ' In that example, 0 reports fully left, 99 reports "99 %", and 100 reports fully right.
        If pozice < 1 Then
            vysledek = "Posuvník je úplně vlevo."
        ElseIf pozice < limit Then
            vysledek = "Posuvník je na " & pozice.ToString & " %."
        Else
            vysledek = "Posuvník je úplně vpravo."
        End If
        slInfo.Text = vysledek
        ' The progress bar mirrors the raw scroll value, so its range must cover the scroll bar's
        ' range, or setting Value throws ArgumentOutOfRangeException.
        pbProgress.Value = pozice
    End Sub

    ' Nastavení čítače
    Private Sub udCitac_ValueChanged(sender As Object, e As EventArgs) Handles udCitac.ValueChanged
        slInfo.Text = "Na čítači jste nastavili hodnotu " & udCitac.Value.ToString & "."
    End Sub

    ' Kalendář
    Private Sub mcKalendar_DateChanged(sender As Object, e As DateRangeEventArgs) Handles mcKalendar.DateChanged
        ' Only the start of the selected range is shown; dddd gives the weekday name in the
        ' current culture, and "/" is replaced by that culture's date separator.
        slInfo.Text = "Vybrali jste datum: " & mcKalendar.SelectionRange.Start.ToString("dddd dd/MM/yyyy")
    End Sub

    ' Klik na list box
    Private Sub lbSeznam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbSeznam.SelectedIndexChanged
        slInfo.Text = "Ze seznamu jste vybrali: " & lbSeznam.SelectedItem.ToString()
    End Sub

    ' Klik na textový seznam
    Private Sub udZnacky_Click(sender As Object, e As EventArgs) Handles udZnacky.Click
        ' Click and DoubleClick produce the same message, so a double click only rewrites the same
        ' text.
        slInfo.Text = "Vybrali jste značku " & udZnacky.Text
    End Sub
    ' Klik na textový seznam
    Private Sub udZnacky_DoubleClick(sender As Object, e As EventArgs) Handles udZnacky.DoubleClick
        slInfo.Text = "Vybrali jste značku " & udZnacky.Text
    End Sub

    ' Menu Soubor Nový
    Private Sub NovýToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NovýToolStripMenuItem.Click
        slInfo.Text = "Z hlavního menu Soubor jste zvolili Nový."
    End Sub

    ' Menu Soubor Otevřít
    Private Sub OtevřítToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtevřítToolStripMenuItem.Click
        slInfo.Text = "Z hlavního menu Soubor jste zvolili Otevřít."
    End Sub

    ' Menu Soubor Uložit
    Private Sub UložitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UložitToolStripMenuItem.Click
        slInfo.Text = "Z hlavního menu Soubor jste zvolili Uložit."
        With sfUlozit
            ' Entries alternate description and pattern, and FilterIndex is 1-based, so 1
            ' preselects the text files filter.
            .Filter = "Textové soubory|*.txt|Dokumenty|*.doc|Všchny soubory|*.*"
            .FilterIndex = 1
            ' When the chosen file already exists, the dialog asks for confirmation before
            ' returning OK.
            .OverwritePrompt = True
            .InitialDirectory = "C:\KURS"
            .Title = "Vyberte složku, do které chcete umístit výsledky:"
            Dim vyjadreni As String
            ' Only the chosen path is reported; no file is written here.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                vyjadreni = "Vybrali jste soubor " & .FileName
            Else
                vyjadreni = "Formulář pro výběr souboru jste stornovali."
            End If
            slInfo.Text = vyjadreni
        End With
    End Sub

    ' Menu Soubor Složka
    Private Sub SložkaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SložkaToolStripMenuItem.Click
        With fbSlozka
            .Description = "Vyberte složku:"
            Dim vyjadreni As String
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                vyjadreni = "Vybrali jste složku " & .SelectedPath
            Else
                vyjadreni = "Formulář pro výběr složky jste stornovali."
            End If
            slInfo.Text = vyjadreni
        End With
    End Sub

    ' Menu Barva
    Private Sub BarvaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarvaToolStripMenuItem.Click
        With cdBarvy
            Dim vyjadreni As String
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim barva As Color = .Color
                ' The same colour goes to the label background and the progress bar foreground, so
                ' both show the latest choice.
                lbBarva.BackColor = barva
                pbProgress.ForeColor = barva
                vyjadreni = "Vybrali jste barvu " & .Color.ToString
            Else
                vyjadreni = "Formulář pro výběr barvy jste stornovali."
            End If
            slInfo.Text = vyjadreni
        End With
    End Sub

    ' Konec programu na tlačítku X
    Private Sub frHlavni_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for every close, including the two menu exits, so the tray icon never outlives the
        ' form.
        niOznameni.Visible = False
    End Sub

    ' Konec programu v menu Konec
    Private Sub KonecToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KonecToolStripMenuItem1.Click
        ' Cancel here and OK in the Soubor exit let a caller that shows the form as a dialog tell
        ' the two exits apart.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ' Konec programu v menu Soubor
    Private Sub KonecToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonecToolStripMenuItem.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
