''' <summary>
''' Declares this window as a class that inherits Windows Forms' Form type.
''' </summary>
Public Class frmRecevPremInPart
    Inherits System.Windows.Forms.Form
End Class
