''' <summary>
''' Declares the frmMaturitycalc window, deriving directly from Windows Forms Form.
''' </summary>
Public Class frmMaturitycalc
    Inherits System.Windows.Forms.Form
End Class
