''' <summary>
''' Declares this window class, derived from the Windows Forms Form base class.
''' </summary>
Public Class frmRevivalCalculator
    Inherits System.Windows.Forms.Form
End Class
