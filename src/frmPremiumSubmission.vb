' Lets the user pick a policy number, load that customer's details into the form and save a
' premium submission as a new row in Submission. On load, Policies fills a DataSet from Customers
' and binds it to the policy combo box. The fetch button runs Load_Data, which looks up the
' combo's current text and fills the detail fields. The save button inserts those fields together
' with the submission date, payment type and number. Each routine opens its own ClassCon
' connection only when it is closed, and closes it when done.
Imports System.Data.OleDb

Public Class frmPremiumSubmission
    ''' <summary>
    ''' objcon serves the save, objcon2 serves Policies and objcon1 serves Load_Data, so no routine
    ''' shares another's connection state.
    ''' </summary>
    Dim objcon As New ClassCon
    Dim cmd As New OleDbCommand
    Sub Policies()
        If objcon2.con.State = ConnectionState.Closed Then
            objcon2.con.Open()
        End If
        Dim da As New OleDbDataAdapter("select * from Customers order by policy_no", objcon2.con)

        ' Clearing before Fill keeps repeated calls from appending a second copy of every customer
        ' row.
        Me.DS.Clear()
        da.Fill(DS, "Customers")
        Me.cmbSlectPolicy.DataSource = (DS.Tables("Customers"))
        ' The combo's text is therefore a policy_no, which Load_Data uses as its lookup key and
        ' the save inserts as its first value.
        Me.cmbSlectPolicy.DisplayMember = "policy_no"
        objcon2.con.Close()
    End Sub
    Dim objcon2 As New ClassCon
    Dim DS As New DataSet
    Sub Load_Data()
        Try
            If objcon1.con.State = ConnectionState.Closed Then
                objcon1.con.Open()
            End If
            ' OLE DB binds parameters by position, so the name "@policy_no" only labels the single
            ' ? placeholder.
            cmd1 = New OleDbCommand("select * from Customers where (policy_no=?)", objcon1.con)
            cmd1.Parameters.AddWithValue("@policy_no", Me.cmbSlectPolicy.Text)
            Dim dr As OleDbDataReader = cmd1.ExecuteReader()
            ' With no matching row, the fields are cleared as after a save, so that no other
            ' policy's details are saved under this number.
            If dr.Read Then
                ' A null column gets placeholder text instead of a blank, and that placeholder is
                ' what the save inserts if the user leaves it unchanged.
                If IsDBNull(dr("short_name")) Then
                    Me.txtClient_Name.Text = "No Record"
                Else
                    Me.txtClient_Name.Text = dr("short_name")
                End If

                If IsDBNull(dr("doc")) Then
                    Me.dtpIssue_Date.Text = Today
                Else
                    Me.dtpIssue_Date.Text = dr("doc")
                End If

                If IsDBNull(dr("plan")) Then
                    Me.txtPlan_No.Text = "Plan No"
                Else
                    Me.txtPlan_No.Text = dr("plan")
                End If

                If IsDBNull(dr("term")) Then
                    Me.txtTerm.Text = "No Record"
                Else
                    Me.txtTerm.Text = dr("term")
                End If

                If IsDBNull(dr("mode")) Then
                    Me.cmbMode.Text = "No Record"
                Else
                    Me.cmbMode.Text = dr("mode")
                End If


                If IsDBNull(dr("instl_prem")) Then
                    Me.txtPremium_Amount.Text = "No Record"
                Else
                    Me.txtPremium_Amount.Text = dr("instl_prem")
                End If

                If IsDBNull(dr("agent_code")) Then
                    Me.txtAgent_Code.Text = "No Record"
                Else
                    Me.txtAgent_Code.Text = dr("agent_code")
                End If


            Else
                Me.txtClient_Name.Text = ""
                Me.dtpIssue_Date.Text = Today
                Me.txtPlan_No.Text = ""
                Me.txtTerm.Text = ""
                Me.cmbMode.Text = ""
                Me.txtPremium_Amount.Text = 0
                Me.txtAgent_Code.Text = ""
            End If
            dr.Close()
            objcon1.con.Close()
        Catch ex As Exception
            ' Closing here as well means the next call's State check reopens the connection
            ' instead of finding it still open.
            objcon1.con.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Dim objcon1 As New ClassCon
    Dim cmd1 As New OleDbCommand
    Dim objcon3 As New ClassCon
    Dim DS2 As New DataSet
    Dim objcon4 As New ClassCon
    Dim cmd2 As New OleDbCommand
    Dim drr As OleDbDataReader
    Dim objcon5 As New ClassCon
    Dim cmd3 As New OleDbCommand

    Private Sub frmPremiumSubmission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Policies()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Load_Data()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If objcon.con.State = ConnectionState.Closed Then
                objcon.con.Open()

            End If
            ' With no column list, the eleven placeholders fill the Submission columns in table
            ' order, bound in the order p1 to p11 are added below.
            cmd = New OleDbCommand("INSERT INTO Submission VALUES(?,?,?,?,?,?,?,?,?,?,?)", objcon.con)
            cmd.Parameters.AddWithValue("@p1", Me.cmbSlectPolicy.Text)
            cmd.Parameters.AddWithValue("@p2", Me.txtClient_Name.Text)
            cmd.Parameters.AddWithValue("@p3", Me.dtpIssue_Date.Text)
            cmd.Parameters.AddWithValue("@p4", Me.txtPlan_No.Text)
            cmd.Parameters.AddWithValue("@p5", Me.txtTerm.Text)
            cmd.Parameters.AddWithValue("@p6", Me.cmbMode.Text)
            cmd.Parameters.AddWithValue("@p7", Me.txtPremium_Amount.Text)
            cmd.Parameters.AddWithValue("@p8", Me.txtAgent_Code.Text)
            cmd.Parameters.AddWithValue("@p9", Me.dtpSubDate.Text)
            cmd.Parameters.AddWithValue("@p10", Me.cmbPaymenType.Text)
            cmd.Parameters.AddWithValue("@p11", Me.txtCDNo.Text)
            cmd.ExecuteNonQuery()
            objcon.con.Close()
            MsgBox("Record Inserted Successfully ...", MsgBoxStyle.Information, "Success")
            ' Once the insert succeeds, the fields reset to the same defaults as Load_Data's
            ' no-match case, and the payment fields go back to today and "Select".
            Me.txtClient_Name.Text = ""
            Me.dtpIssue_Date.Text = Today
            Me.txtPlan_No.Text = ""
            Me.txtTerm.Text = ""
            Me.cmbMode.Text = ""
            Me.txtPremium_Amount.Text = 0
            Me.txtAgent_Code.Text = ""
            Me.dtpSubDate.Text = Today
            Me.cmbPaymenType.Text = "Select"
            Me.txtCDNo.Text = ""
        Catch ex As Exception
            ' A failure leaves every field as typed, because the reset above only runs after a
            ' successful insert.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
