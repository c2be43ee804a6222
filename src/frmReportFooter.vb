' Shows the report footer text stored in the Foot table and lets the user edit it. On load, the
' first row's Footer value goes into txtReport through one connection. Button1 writes the textbox
' back through a second connection, and Button2 closes the form without saving.
Imports System.Data.OleDb
Public Class frmReportFooter
    Dim cmd As New OleDbCommand
    Dim objcon As New ClassCon
    Dim objcon1 As New ClassCon
    Dim DS As New DataSet
    Dim DS1 As New DataSet
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub frmReportFooter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objcon.con.State = ConnectionState.Closed Then
                objcon.con.Open()
            End If
            cmd = New OleDbCommand("select * from Foot", objcon.con)
            Dim dataReader As OleDbDataReader = cmd.ExecuteReader
            ' Only the first row is read; if Foot has no rows, txtReport keeps whatever text it
            ' already had.
            If dataReader.Read = True Then
                If IsDBNull(dataReader("Footer")) Then
                    txtReport.Text = "No Record"
                Else
                    txtReport.Text = dataReader("Footer")
                End If
            End If
            dataReader.Close()
            objcon.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If objcon1.con.State = ConnectionState.Closed Then
                objcon1.con.Open()
            End If
            ' There is no WHERE clause, so every row in Foot receives the same Footer text.
            cmd = New OleDbCommand("update Foot set Footer=?", objcon1.con)
            cmd.Parameters.AddWithValue("?", txtReport.Text)
            cmd.ExecuteNonQuery()
            objcon1.con.Close()
            MsgBox("Record Updated Successfully ...", MsgBoxStyle.Information, "Success")
            ' The form closes only after a successful update; on an error it stays open with the
            ' edits intact.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
