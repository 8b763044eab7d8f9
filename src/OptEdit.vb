''' <summary>
''' MainWin only creates this form; it is never shown.
''' </summary>
Public Class OptEdit
    Inherits System.Windows.Forms.Form
End Class
