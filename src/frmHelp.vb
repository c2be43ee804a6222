''' <summary>
''' Window class deriving from Windows Forms Form, with no members declared here.
''' </summary>
Public Class frmHelp
    Inherits System.Windows.Forms.Form
End Class
