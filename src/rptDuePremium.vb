''' <summary>
''' Declares this class as a Windows Forms window, taking Form as its base.
''' </summary>
Public Class rptDuePremium
    Inherits System.Windows.Forms.Form
End Class
