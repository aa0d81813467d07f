Module mdHlavni

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-based features.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()
        Dim frm As New frHlavni
        Dim vysl As DialogResult

        ' Blocks until the window closes.
        vysl = frm.ShowDialog()
        MsgBox("Ukončeno s kódem " & vysl.ToString)
    End Sub

End Module
