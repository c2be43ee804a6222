''' <summary>
''' A Windows Forms window; this declaration adds nothing beyond its Form base.
''' </summary>
Public Class frmEditPlans
    Inherits System.Windows.Forms.Form
End Class
