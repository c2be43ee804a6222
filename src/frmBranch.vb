' Maintains rows of the Branch table through a lookup-then-save workflow. Button3 searches for the
' typed Branch_ID; when no row matches, it arms Button1 as "Save" for an insert, and when a row
' matches, it fills the fields and arms Button1 as "Update". Button1 then writes through its own
' ClassCon connection, disables itself and unlocks the ID box, so every write must be preceded by
' a new lookup. Lookups use the separate objcon12 connection and the shared reader dr.
Imports System.Data.OleDb
Public Class frmBranch
    Dim objcon As New ClassCon
    Dim cmd As New OleDbCommand
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "Save" Then
            Try
                ' Opening only when closed avoids an error on an already open connection.
                If objcon.con.State = ConnectionState.Closed Then
                    objcon.con.Open()
                End If
                ' The INSERT has no column list, so the eight parameters must follow the Branch
                ' table's column order; OleDb binds "?" markers by position, not by name.
                cmd = New OleDbCommand("INSERT INTO Branch VALUES(?,?,?,?,?,?,?,?)", objcon.con)
                cmd.Parameters.AddWithValue("?", txtBranch_ID.Text)
                cmd.Parameters.AddWithValue("?", txtBranch_Manager.Text)
                cmd.Parameters.AddWithValue("?", txtFront_Office.Text)
                cmd.Parameters.AddWithValue("?", txtAddress1.Text)
                cmd.Parameters.AddWithValue("?", txtAddress2.Text)
                cmd.Parameters.AddWithValue("?", txtAddress3.Text)
                cmd.Parameters.AddWithValue("?", txtPhone.Text)
                cmd.Parameters.AddWithValue("?", txtDivision.Text)
                cmd.ExecuteNonQuery()
                objcon.con.Close()
                MsgBox("Record Inserted Successfully ...", MsgBoxStyle.Information, "Success")
                ' These fields are only cleared when ExecuteNonQuery did not throw, so after a
                ' failed insert the typed values stay on screen.
                txtBranch_ID.Text = ""
                txtBranch_Manager.Text = ""
                txtFront_Office.Text = ""
                txtAddress1.Text = ""
                txtAddress2.Text = ""
                txtAddress3.Text = ""
                txtPhone.Text = ""
                txtDivision.Text = ""
                txtBranch_ID.Focus()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Runs whether or not the write succeeded, so Button1 stays disabled until Button3
            ' performs another lookup.
            Button1.Enabled = False
            txtBranch_ID.Enabled = True

        ElseIf Button1.Text = "Update" Then
            Try
                If objcon.con.State = ConnectionState.Closed Then
                    objcon.con.Open()
                End If

                ' Branch_ID is added last because its marker is the last one, in the WHERE clause;
                ' with positional binding, moving it would shift every value into the wrong
                ' column.
                cmd = New OleDbCommand("UPDATE Branch SET Branch_Manager = ?, Front_Office = ?, Address1 = ?, Address2 = ?, Address3 = ?, Phone = ?, Division = ? WHERE Branch_ID = ?", objcon.con)
                ' The placeholder shown for NULL becomes DBNull again, so an untouched empty field
                ' stays NULL; for example, Phone showing "No Record" writes NULL rather than that
                ' text.
                cmd.Parameters.AddWithValue("?", If(txtBranch_Manager.Text = "No Record", DBNull.Value, txtBranch_Manager.Text))
                cmd.Parameters.AddWithValue("?", If(txtFront_Office.Text = "No Record", DBNull.Value, txtFront_Office.Text))
                cmd.Parameters.AddWithValue("?", If(txtAddress1.Text = "No Record", DBNull.Value, txtAddress1.Text))
                cmd.Parameters.AddWithValue("?", If(txtAddress2.Text = "No Record", DBNull.Value, txtAddress2.Text))
                cmd.Parameters.AddWithValue("?", If(txtAddress3.Text = "No Record", DBNull.Value, txtAddress3.Text))
                cmd.Parameters.AddWithValue("?", If(txtPhone.Text = "No Record", DBNull.Value, txtPhone.Text))
                cmd.Parameters.AddWithValue("?", If(txtDivision.Text = "No Record", DBNull.Value, txtDivision.Text))
                cmd.Parameters.AddWithValue("?", txtBranch_ID.Text)
                cmd.ExecuteNonQuery()
                objcon.con.Close()
                MsgBox("Record Updated Successfully ...", MsgBoxStyle.Information, "Success")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Button1.Enabled = False
            txtBranch_ID.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Dim cmd11 As New OleDbCommand
    Dim objcon12 As New ClassCon
    Dim dr As OleDbDataReader

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If objcon12.con.State = ConnectionState.Closed Then
                objcon12.con.Open()
            End If

            ' The lookup uses a parameter instead of concatenating the typed ID into the SQL text.
            cmd11 = New OleDbCommand("select * from Branch where (Branch_ID=?)", objcon12.con)
            cmd11.Parameters.AddWithValue("?", txtBranch_ID.Text)
            dr = cmd11.ExecuteReader()

            ' No matching row means the ID is new, so the field values are left as they are and
            ' Button1 is armed for an insert.
            If Not dr.HasRows Then
                txtBranch_ID.Enabled = False
                Button1.Enabled = True
                Button1.Text = "Save"

            ElseIf dr.Read Then
                ' A NULL column is shown as placeholder text, which Update writes back as NULL.
                If IsDBNull(dr.Item("Branch_Manager")) Then
                    txtBranch_Manager.Text = "No Record"
                Else
                    ' dr.Item returns an Object that is converted to text when it is assigned to
                    ' the field.
                    txtBranch_Manager.Text = dr.Item("Branch_Manager")
                End If
                If IsDBNull(dr.Item("Front_Office")) Then
                    txtFront_Office.Text = "No Record"
                Else
                    txtFront_Office.Text = dr.Item("Front_Office")
                End If
                If IsDBNull(dr.Item("Address1")) Then
                    txtAddress1.Text = "No Record"
                Else
                    txtAddress1.Text = dr.Item("Address1")
                End If
                If IsDBNull(dr.Item("Address2")) Then
                    txtAddress2.Text = "No Record"
                Else
                    txtAddress2.Text = dr.Item("Address2")
                End If
                If IsDBNull(dr.Item("Address3")) Then
                    txtAddress3.Text = "No Record"
                Else
                    txtAddress3.Text = dr.Item("Address3")
                End If

                If IsDBNull(dr.Item("Phone")) Then
                    txtPhone.Text = "No Record"
                Else
                    txtPhone.Text = dr.Item("Phone")
                End If

                If IsDBNull(dr.Item("Division")) Then
                    txtDivision.Text = "No Record"
                Else
                    txtDivision.Text = dr.Item("Division")
                End If

                ' Update mode is set only after every field has been filled from the found row.
                Button1.Enabled = True
                Button1.Text = "Update"

            End If


            objcon12.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
        ' Runs after every lookup, including failed ones, which locks the ID that Save or Update
        ' will use; Button1's handlers unlock it again.
        txtBranch_ID.Enabled = False
    End Sub
End Class
