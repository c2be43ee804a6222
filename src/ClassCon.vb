Imports System.Data.OleDb
''' <summary>
''' The program's database connection: every screen makes its own ClassCon and opens con when it
''' is closed.
''' </summary>
Public Class ClassCon
    Public con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\smartagents.mdb")
End Class
