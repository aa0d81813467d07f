''' <summary>
''' Runs frHlavni as a modal dialog, then shows the DialogResult it returns.
''' </summary>
Module mdHlavni

    <STAThread()> _
    Public Sub Main()
        Dim frm As New frHlavni

        MsgBox("Ukončeno s kódem " & frm.ShowDialog().ToString)
    End Sub

End Module
