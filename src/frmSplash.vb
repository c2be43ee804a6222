' A splash form whose timer fills a progress bar, changes a status label as it goes and, on
' reaching 100, routes by the Agents table: an empty table opens frmAgent, otherwise frmMain
' opens. Other routines use the text boxes as shared state in a fixed order. GetMACAddress fills
' txtMacAddress. SetData and Crypto read that value, into TextBox3 and TextBox2 respectively.
' CodeCompare then compares TextBox3 with TextBox2 to choose between frmRegister and the Agents
' check that leads to frmAgent or frmLogin.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Public Class frmSplash
    ''' <summary>
    ''' Reader for the Mosey lookup in SetData.
    ''' </summary>
    Dim dr As OleDbDataReader
    Dim objcon As New ClassCon
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' objcon9, cmd9 and dr9 serve the Agents query in both CodeCompare and Timer1_Tick.
    ''' </summary>
    Dim dr9 As OleDbDataReader
    Dim objcon9 As New ClassCon
    Dim cmd9 As New OleDbCommand
    ''' <summary>
    ''' objcon2 runs the Mosey lookup, and the insert goes through the separate objcon connection.
    ''' </summary>
    Dim objcon2 As New ClassCon
    Dim cmd2 As New OleDbCommand

    Private Sub GetMACAddress()
        Dim nics() As System.Net.NetworkInformation.NetworkInterface
        Dim str As String

        Try
            nics = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            ' Only the first interface is used. With no interfaces, nics(0) throws and the
            ' exception text is shown in a message box.
            str = nics(0).GetPhysicalAddress.ToString
            ' An empty address leaves txtMacAddress unchanged.
            If str = "" Then
            Else
                txtMacAddress.Text = str
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub SetData()


        Try
            If objcon2.con.State = ConnectionState.Closed Then
                objcon2.con.Open()
            End If

            cmd2 = New OleDbCommand("select * from Mosey where Code = ?", objcon2.con)
            ' OleDb binds ? placeholders by position, so the "@Code" name has no effect on
            ' matching.
            cmd2.Parameters.AddWithValue("@Code", txtMacAddress.Text)
            dr = cmd2.ExecuteReader()
            ' With no row for this code, a row is added with an empty second value, and TextBox3
            ' keeps whatever it held.
            If dr.HasRows = False Then
                dr.Close()
                Try

                    If objcon.con.State = ConnectionState.Closed Then
                        objcon.con.Open()
                    End If
                    ' The VALUES list is positional, so it depends on Mosey having the code as its
                    ' first column followed by one more column.
                    cmd = New OleDbCommand("INSERT INTO Mosey VALUES(?, '')", objcon.con)
                    cmd.Parameters.AddWithValue("@Code", txtMacAddress.Text)
                    cmd.ExecuteNonQuery()
                    objcon.con.Close()

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Else
                ' Only the first matching row is read. A DBNull Compare value is shown as "No
                ' Record".
                If dr.Read Then
                    If IsDBNull(dr("Compare")) = True Then
                        TextBox3.Text = "No Record"
                    Else
                        TextBox3.Text = dr("Compare").ToString
                    End If
                End If
            End If
            objcon2.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CodeCompare()
        ' A mismatch sends the user to registration. A match goes on to the Agents check, which
        ' opens frmLogin instead of frmMain.
        If TextBox3.Text <> TextBox2.Text Then
            Me.Hide()
            frmRegister.Show()
        Else
            Me.Hide()
            Try
                If objcon9.con.State = ConnectionState.Closed Then
                    objcon9.con.Open()
                End If

                cmd9 = New OleDbCommand("select * from Agents", objcon9.con)
                dr9 = cmd9.ExecuteReader()
                If dr9.HasRows = False Then
                    Me.Hide()
                    frmAgent.Show()
                Else
                    Me.Hide()
                    frmLogin.Show()
                End If
                objcon9.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Crypto()
        Dim i As Integer
        Dim temp As String
        Dim trimtemp As String

        ' Each character is turned into its decimal character code, and that code is compared as
        ' text against a fixed table.
        For i = 0 To txtMacAddress.TextLength - 1
            trimtemp = Trim(txtMacAddress.Text)
            temp = AscW(trimtemp.Chars(i)).ToString
            ' TextBox1 only holds the current code so the ElseIf chain can compare it.
            TextBox1.Text = temp
            If TextBox1.Text = "48" Then
                ' Replacing the whole trimmed text with one letter just yields that letter, so
                ' each matched code appends one letter. For example, codes 48 then 65 append "JO".
                ' Codes with no entry append nothing, and TextBox2 is never cleared here, so
                ' repeated calls keep extending it.
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "J")
            ElseIf TextBox1.Text = "49" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "Y")
            ElseIf TextBox1.Text = "50" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "K")
            ElseIf TextBox1.Text = "51" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "L")
            ElseIf TextBox1.Text = "52" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "M")
            ElseIf TextBox1.Text = "53" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "S")
            ElseIf TextBox1.Text = "54" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "I")
            ElseIf TextBox1.Text = "55" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "Q")
            ElseIf TextBox1.Text = "56" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "W")
            ElseIf TextBox1.Text = "57" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "H")
            ElseIf TextBox1.Text = "65" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "O")
            ElseIf TextBox1.Text = "66" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "P")
            ElseIf TextBox1.Text = "67" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "X")
            ElseIf TextBox1.Text = "68" Then
                ' Codes 68, 69 and 70 reuse the letters for 65, 66 and 67, so different inputs can
                ' yield the same string.
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "O")
            ElseIf TextBox1.Text = "69" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "P")
            ElseIf TextBox1.Text = "70" Then
                TextBox2.Text = TextBox2.Text & TextBox1.Text.Replace(TextBox1.Text.Trim(), "X")
            End If
        Next i
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One step per tick, so reaching 100 takes 100 ticks. Values 1 to 4 leave the label
        ' unchanged, 5 to 50 show the first message, and 51 to 99 show the second.
        ProgressBar1.Value += 1
        If (ProgressBar1.Value >= 5) And (ProgressBar1.Value <= 50) Then
            Label1.Text = "Starting environment, Please wait..."
        ElseIf (ProgressBar1.Value >= 51) And (ProgressBar1.Value < 100) Then
            Label1.Text = "Checking all files, Please wait..."
        End If

        If ProgressBar1.Value = 100 Then
            ' Disposing the timer stops further ticks, so the Agents check and form switch happen
            ' once.
            Timer1.Dispose()
            Try
                If objcon9.con.State = ConnectionState.Closed Then
                    objcon9.con.Open()
                End If

                cmd9 = New OleDbCommand("select * from Agents", objcon9.con)
                dr9 = cmd9.ExecuteReader()
                ' An empty Agents table sends the user to agent setup first.
                If dr9.HasRows = False Then
                    Me.Hide()
                    frmAgent.Show()
                Else
                    Me.Hide()
                    frmMain.Show()
                End If
                objcon9.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

End Class
