' All tests stay in this one class, so that xunit runs them one after another on one thread.
Public Class frHlavniTests

    Private Shared Function Ukaz() As frHlavni
        Dim f As New frHlavni
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Tlacitko()
        Using f = Ukaz()
            f.tlTlacitko.PerformClick()
            Assert.Equal("Stiskli jste tlačítko.", f.slInfo.Text)
        End Using
    End Sub

End Class
