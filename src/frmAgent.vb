Imports System.Data.OleDb
''' <summary>
''' Agent setup: frmSplash opens it while the Agents table is empty. Save records the agent and
''' goes on to the main window.
''' </summary>
Public Class frmAgent
    Dim objcon As New ClassCon
    Dim cmd As New OleDbCommand
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If objcon.con.State = ConnectionState.Closed Then
                objcon.con.Open()
            End If
            cmd = New OleDbCommand("INSERT INTO Agents VALUES(?,?)", objcon.con)
            cmd.Parameters.AddWithValue("?", txtAgent_Code.Text)
            cmd.Parameters.AddWithValue("?", txtAgent_Name.Text)
            cmd.ExecuteNonQuery()
            objcon.con.Close()
            MsgBox("Record Inserted Successfully ...", MsgBoxStyle.Information, "Success")
            Me.Hide()
            frmMain.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
