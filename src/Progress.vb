Public Class Progress

    Private Sub Progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim qsAppPath, qsFile As String
        qsAppPath = Replace(LCase(Application.ExecutablePath), "c:\", "")
        ' Strips one leading folder per pass until no backslash remains, leaving only the
        ' lowercased executable file name.
        Do While InStr(qsAppPath, "\") <> 0
            qsFile = Split(qsAppPath, "\")(0)
            qsAppPath = Replace(qsAppPath, qsFile & "\", "", 1, 1)
            Application.DoEvents()
        Loop
        ' Each pass sets the text to text + pattern + text, so length goes n to 2n+80; from an
        ' empty box, 19 passes reach 41,942,960 characters.
        Do While Incognito.txtGrayCode.TextLength < 25000000
            Me.Show()
            Incognito.txtGrayCode.Text = Incognito.txtGrayCode.Text & "0000 0001 0011 0010 0110 0111 0101 0100 1100 1101 1111 1110 1010 1011 1001 1000 " & Incognito.txtGrayCode.Text
            Me.Update()
            Label1.Update()
            Application.DoEvents()
        Loop
        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(Application.StartupPath, "CorePseudoDataPackage.inc"), Incognito.txtGrayCode.Text, False)
        Dim qsFilePath As String = IO.Path.Combine(Application.StartupPath, "CorePseudoDataPackage.inc")
        Dim objFI As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(qsFilePath)
        ' Sets Hidden alone, replacing any other attributes on the file.
        objFI.Attributes = IO.FileAttributes.Hidden
    End Sub

End Class
