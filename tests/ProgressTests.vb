''' <summary>
''' Runs the built assembly under mono in a fresh temp folder, waits for the package file to appear
''' beside it, then stops the process and checks the file's length and opening text.
''' </summary>
Public Class ProgressTests

    <Fact>
    Public Sub StartingIncognitoWritesTheCorePseudoDataPackageBesideTheExecutable()
        ' A new GUID for each run keeps the folder unique, so no earlier run's package can satisfy
        ' the wait.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "Incognito Test " & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim exe As String = Path.Combine(folder, "IncognitoRoot.exe")
        File.Copy(GetType(IncognitoRoot.Incognito).Assembly.Location, exe)
        Dim package As String = Path.Combine(folder, "CorePseudoDataPackage.inc")
        ' The quotes are needed because the folder name contains a space.
        Dim started As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .WorkingDirectory = folder})
        Try
            Dim deadline As Date = Date.Now.AddMinutes(2)
            ' Checks twice a second and stops when the file reaches the size or two minutes have
            ' passed.
            Do Until (File.Exists(package) AndAlso New FileInfo(package).Length >= 41942963) OrElse Date.Now > deadline
                Threading.Thread.Sleep(500)
            Loop
        Finally
            ' Because this is in Finally, the process is stopped even if the wait ends by timeout.
            started.Kill()
            started.WaitForExit()
        End Try
        Dim text As String = File.ReadAllText(package)
        Directory.Delete(folder, True)
        Dim line As String = "0000 0001 0011 0010 0110 0111 0101 0100 1100 1101 1111 1110 1010 1011 1001 1000 "
        Assert.Equal(41942960, text.Length)
        Assert.StartsWith(line & line, text)
    End Sub

End Class
