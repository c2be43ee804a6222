''' <summary>
''' Declares frmCoverImages as a window deriving from Windows Forms Form.
''' </summary>
Public Class frmCoverImages
    Inherits System.Windows.Forms.Form
End Class
