' Dialog that copies a project's FTP connection settings into its fields when built; Save writes
' the fields back to that same project and saves it, while Cancel closes without changing the
' project.
Imports LMHypAppWRP9

Public Class FormFTPSettings

    Private m_project As CLMProject

    Public Sub New(ByVal project As CLMProject)

        InitializeComponent()

        ' The project reference is kept so that Save writes to the object the caller passed in.
        m_project = project
        txtAddress.Text = m_project.FTPaddress
        txtPort.Text = m_project.FTPport.ToString
        txtUsername.Text = m_project.FTPuser
        txtPassword.Text = m_project.FTPpassword
        txtRemoteFolder.Text = m_project.FTPremotedir
        chkPASV.Checked = m_project.FTPpasv
    End Sub

    Private Sub butCancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub butSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSave.Click
        m_project.FTPaddress = txtAddress.Text
        ' Empty or non-numeric port text falls back to 21.
        If Not Integer.TryParse(txtPort.Text, m_project.FTPport) Then
            m_project.FTPport = 21
        End If
        m_project.FTPuser = txtUsername.Text
        m_project.FTPpassword = txtPassword.Text
        m_project.FTPremotedir = txtRemoteFolder.Text
        ' CInt turns True into -1 and False into 0.
        m_project.FTPpasv = CInt(chkPASV.Checked)
        ' The project is saved before the dialog reports OK.
        m_project.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
