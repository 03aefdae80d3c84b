' Stand-in for Elegant.Ui, a commercial Windows Forms control suite that no package registry
' serves: each class is the Windows Forms control of the same kind, with the members that
' FormFTPSettings.Designer.vb sets and the base control lacks.

Public Class Label
    Inherits System.Windows.Forms.Label
End Class

Public Class CheckBox
    Inherits System.Windows.Forms.CheckBox
    Public Property Id As String
End Class

Public Class TextBox
    Inherits System.Windows.Forms.TextBox
    Public Property Id As String
    Public Property TextEditorWidth As Integer
End Class

Public Class MaskedTextBox
    Inherits System.Windows.Forms.MaskedTextBox
    Public Property Id As String
    Public Property TextEditorWidth As Integer
End Class

Public Class Panel
    Inherits System.Windows.Forms.Panel
End Class

Public Class Button
    Inherits System.Windows.Forms.Button
    Public Property Id As String
End Class
