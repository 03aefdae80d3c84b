' The dialog's jobs, run as the program joins them: a CLMProject on a temporary file, the dialog
' shown on it and its buttons clicked.
Public Class FormFTPSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, so the first CLMProject opened on it finds no lines
    ''' and starts from defaults; Dispose deletes it after each test.
    ''' </summary>
    Private ReadOnly m_file As String = IO.Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(m_file)
    End Sub

    ''' <summary>
    ''' Writes known values and returns a fresh instance read back from disk, so each test starts
    ''' through the load path; the equals sign in the password checks the two-part split.
    ''' </summary>
    Private Function SavedProject() As CLMProject
        Dim project As New CLMProject(m_file)
        project.FTPaddress = "ftp.example.org"
        project.FTPport = 2121
        project.FTPuser = "alice"
        project.FTPpassword = "s3cr=t"
        project.FTPremotedir = "/www"
        project.FTPpasv = -1
        project.Save()
        Return New CLMProject(m_file)
    End Function

    Private Shared Function Box(ByVal form As Form, ByVal name As String) As Control
        ' Searching all children finds boxes nested in panels, and indexing (0) throws if no
        ' control has the name.
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub OpeningShowsTheProjectsSettings()
        Using form As New FormFTPSettings(SavedProject())
            Assert.Equal("ftp.example.org", Box(form, "txtAddress").Text)
            Assert.Equal("2121", Box(form, "txtPort").Text)
            Assert.Equal("alice", Box(form, "txtUsername").Text)
            Assert.Equal("s3cr=t", Box(form, "txtPassword").Text)
            Assert.Equal("*"c, DirectCast(Box(form, "txtPassword"), MaskedTextBox).PasswordChar)
            Assert.Equal("/www", Box(form, "txtRemoteFolder").Text)
            ' A stored FTPpasv of -1 must show as a checked box.
            Assert.True(DirectCast(Box(form, "chkPASV"), CheckBox).Checked)
        End Using
    End Sub

    ''' <summary>
    ''' The second case shows a blank port box saving as 21 and an unchecked box saving as 0.
    ''' </summary>
    <Theory>
    <InlineData("8021", True, 8021, -1)>
    <InlineData("", False, 21, 0)>
    Public Sub SaveAndExitWritesTheBoxesToTheFile(ByVal port As String, ByVal pasv As Boolean, ByVal savedPort As Integer, ByVal savedPasv As Integer)
        Using form As New FormFTPSettings(SavedProject())
            ' PerformClick only raises Click on a control that can be selected, which needs the
            ' form shown.
            form.Show()
            Box(form, "txtAddress").Text = "ftp.example.net"
            Box(form, "txtPort").Text = port
            Box(form, "txtUsername").Text = "bob"
            Box(form, "txtPassword").Text = "pw"
            Box(form, "txtRemoteFolder").Text = "/site"
            DirectCast(Box(form, "chkPASV"), CheckBox).Checked = pasv
            DirectCast(Box(form, "butSave"), Button).PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' A fresh instance proves the values reached the file, not just memory.
        Dim saved As New CLMProject(m_file)
        Assert.Equal("ftp.example.net", saved.FTPaddress)
        Assert.Equal(savedPort, saved.FTPport)
        Assert.Equal("bob", saved.FTPuser)
        Assert.Equal("pw", saved.FTPpassword)
        Assert.Equal("/site", saved.FTPremotedir)
        Assert.Equal(savedPasv, saved.FTPpasv)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheFileAsItWas()
        Dim project As CLMProject = SavedProject()
        ' Snapshot of the saved text, compared after cancelling.
        Dim before As String = IO.File.ReadAllText(m_file)
        Using form As New FormFTPSettings(project)
            form.Show()
            Box(form, "txtAddress").Text = "changed"
            DirectCast(Box(form, "butCancel"), Button).PerformClick()
            Assert.Equal(DialogResult.Cancel, form.DialogResult)
        End Using
        Assert.Equal(before, IO.File.ReadAllText(m_file))
        ' The in-memory project must keep its value too, so the typed address must not have been
        ' copied into it before Cancel.
        Assert.Equal("ftp.example.org", project.FTPaddress)
    End Sub

End Class
