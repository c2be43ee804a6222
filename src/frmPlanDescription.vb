''' <summary>
''' Declares this window as a Form subclass, with no members in this declaration.
''' </summary>
Public Class frmPlanDescription
    Inherits System.Windows.Forms.Form
End Class
