Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox141 As TextBox
    Friend WithEvents TextBox142 As TextBox
    Friend WithEvents Label62 As Label
End Class
