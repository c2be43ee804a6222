''' <summary>
''' Declares this window class, inheriting the Windows Forms Form as its base.
''' </summary>
Public Class frmQuotation
    Inherits System.Windows.Forms.Form
End Class
