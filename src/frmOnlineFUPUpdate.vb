''' <summary>
''' Declares a window class whose base type is Windows Forms' Form class.
''' </summary>
Public Class frmOnlineFUPUpdate
    Inherits System.Windows.Forms.Form
End Class
