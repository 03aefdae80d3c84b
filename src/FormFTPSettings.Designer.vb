<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFTPSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Elegant.Ui.Label
        Me.Label2 = New Elegant.Ui.Label
        Me.Label3 = New Elegant.Ui.Label
        Me.Label4 = New Elegant.Ui.Label
        Me.Label5 = New Elegant.Ui.Label
        Me.chkPASV = New Elegant.Ui.CheckBox
        Me.txtAddress = New Elegant.Ui.TextBox
        Me.txtPort = New Elegant.Ui.TextBox
        Me.txtUsername = New Elegant.Ui.TextBox
        Me.txtRemoteFolder = New Elegant.Ui.TextBox
        Me.txtPassword = New Elegant.Ui.MaskedTextBox
        Me.Panel1 = New Elegant.Ui.Panel
        Me.Panel2 = New Elegant.Ui.Panel
        Me.butCancel = New Elegant.Ui.Button
        Me.butSave = New Elegant.Ui.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Address:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(289, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Port:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Username:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Password:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Remote folder:"
        '
        'chkPASV
        '
        Me.chkPASV.Id = "65c30166-e5d2-4109-a8b1-e9f0e4fc1407"
        Me.chkPASV.Location = New System.Drawing.Point(289, 35)
        Me.chkPASV.Name = "chkPASV"
        Me.chkPASV.Size = New System.Drawing.Size(104, 24)
        Me.chkPASV.TabIndex = 5
        Me.chkPASV.Text = "PASV mode"
        '
        'txtAddress
        '
        Me.txtAddress.Id = "25a53df3-edad-4f6e-9b81-7d26fbf3fb0e"
        Me.txtAddress.Location = New System.Drawing.Point(96, 10)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(168, 21)
        Me.txtAddress.TabIndex = 6
        Me.txtAddress.TextEditorWidth = 162
        '
        'txtPort
        '
        Me.txtPort.Id = "3cc40374-0a48-4335-9da4-92f0011c9af8"
        Me.txtPort.Location = New System.Drawing.Point(318, 10)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(44, 21)
        Me.txtPort.TabIndex = 7
        Me.txtPort.TextEditorWidth = 38
        '
        'txtUsername
        '
        Me.txtUsername.Id = "3d31103a-5a6f-49b7-b19e-718665a131ff"
        Me.txtUsername.Location = New System.Drawing.Point(96, 78)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(118, 21)
        Me.txtUsername.TabIndex = 8
        Me.txtUsername.TextEditorWidth = 112
        '
        'txtRemoteFolder
        '
        Me.txtRemoteFolder.Id = "23b769bc-f56a-42fc-9213-6131c8c8e2eb"
        Me.txtRemoteFolder.Location = New System.Drawing.Point(96, 36)
        Me.txtRemoteFolder.Name = "txtRemoteFolder"
        Me.txtRemoteFolder.Size = New System.Drawing.Size(168, 21)
        Me.txtRemoteFolder.TabIndex = 10
        Me.txtRemoteFolder.TextEditorWidth = 162
        '
        'txtPassword
        '
        Me.txtPassword.Id = "98c7ba03-9b24-43f8-b2e3-cc8070042b0b"
        Me.txtPassword.Location = New System.Drawing.Point(96, 103)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(118, 21)
        Me.txtPassword.TabIndex = 11
        Me.txtPassword.TextEditorWidth = 112
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 38)
        Me.Panel1.TabIndex = 12
        Me.Panel1.Text = "Panel1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.butCancel)
        Me.Panel2.Controls.Add(Me.butSave)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(217, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 38)
        Me.Panel2.TabIndex = 0
        Me.Panel2.Text = "Panel2"
        '
        'butCancel
        '
        Me.butCancel.Id = "dd501cc6-47e7-4f03-9860-eb4908f82dd5"
        Me.butCancel.Location = New System.Drawing.Point(111, 7)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 1
        Me.butCancel.Text = "Cancel"
        '
        'butSave
        '
        Me.butSave.Id = "5191ff64-df83-42ba-9b4e-79c41cc2df67"
        Me.butSave.Location = New System.Drawing.Point(10, 7)
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(94, 23)
        Me.butSave.TabIndex = 0
        Me.butSave.Text = "Save and Exit"
        '
        'FormFTPSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(412, 201)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtRemoteFolder)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.chkPASV)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormFTPSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FTP Connection Settings"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Elegant.Ui.Label
    Friend WithEvents Label2 As Elegant.Ui.Label
    Friend WithEvents Label3 As Elegant.Ui.Label
    Friend WithEvents Label4 As Elegant.Ui.Label
    Friend WithEvents Label5 As Elegant.Ui.Label
    Friend WithEvents chkPASV As Elegant.Ui.CheckBox
    Friend WithEvents txtAddress As Elegant.Ui.TextBox
    Friend WithEvents txtPort As Elegant.Ui.TextBox
    Friend WithEvents txtUsername As Elegant.Ui.TextBox
    Friend WithEvents txtRemoteFolder As Elegant.Ui.TextBox
    Friend WithEvents txtPassword As Elegant.Ui.MaskedTextBox
    Friend WithEvents Panel1 As Elegant.Ui.Panel
    Friend WithEvents Panel2 As Elegant.Ui.Panel
    Friend WithEvents butCancel As Elegant.Ui.Button
    Friend WithEvents butSave As Elegant.Ui.Button
End Class
