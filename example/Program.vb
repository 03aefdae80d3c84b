' The caller's part: opens the project file named on the command line, shows the FTP settings
' dialog on it and prints how the dialog ended (OK or Cancel).
Module Program

    Sub Main(ByVal args() As String)
        Dim project As New CLMProject(args(0))
        Using form As New FormFTPSettings(project)
            Console.WriteLine(form.ShowDialog().ToString())
        End Using
    End Sub

End Module
