' On load, the form plays a sound from the program folder and fills three list views. The first
' holds Reminder rows whose Dato equals the date text in frmMain's ToolStripLabel1, the second
' holds Customers rows whose fup equals that date, and the third holds customers with status 41.
' Each fill method opens its own ClassCon connection if it is closed, reads rows into
' ListViewItems and closes the connection in Finally. Errors are shown in a message box.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Media
Public Class frmReminders
    ''' <summary>
    ''' objPlayer is stopped when the form closes and whenever any of the three queries returns no
    ''' rows. The load handler plays its sound through a separate local player.
    ''' </summary>
    Dim objPlayer As New System.Media.SoundPlayer
    ''' <summary>
    ''' Each of the three fill methods has its own connection, command and reader from these fields.
    ''' </summary>
    Dim objcon12 As New ClassCon
    Dim objcon121 As New ClassCon
    Dim objcon1212 As New ClassCon
    Dim cmd11 As New OleDbCommand
    Dim cmd111 As New OleDbCommand
    Dim cmd1111 As New OleDbCommand
    Dim dr As OleDbDataReader
    Dim dr12 As OleDbDataReader
    Dim dr122 As OleDbDataReader
    Dim sSql, sSqls, sSqlsl As String
    Protected Function GetEmbeddedResourceStream() As IO.Stream
        ' Loads the running executable's assembly to look up the manifest resource named exactly
        ' reminder.wav.
        Dim asm As Reflection.Assembly = Reflection.Assembly.LoadFrom(Application.ExecutablePath)

        Return asm.GetManifestResourceStream("reminder.wav")


    End Function
    Private Sub frmReminders_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        objPlayer.Stop()
    End Sub
    Private Sub frmReminders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim play As New SoundPlayer
        play.SoundLocation = Application.StartupPath & "\reminder.wav"
        ' Play returns at once and plays on another thread, so the lists are filled while the
        ' sound is still playing.
        play.Play()
        FillListView(ListView1)

        FillListView2(ListView2)
        FillListView3(ListView3)
    End Sub

    Public Sub FillListView(ByVal ListView1 As ListView)
        Try
            ListView1.Items.Clear()
            ' The label text goes between # marks as an Access date literal, so it must be text
            ' the provider reads as a date. Otherwise the OleDbException below is shown.
            sSql = "select * from Reminder where (Dato=#" & frmMain.ToolStripLabel1.Text & "#)"
            If objcon12.con.State = ConnectionState.Closed Then
                objcon12.con.Open()
            End If
            cmd11 = New OleDbCommand(sSql, objcon12.con)
            dr = cmd11.ExecuteReader
            If Not (dr.HasRows) Then
                objPlayer.Stop()
            End If
            While dr.Read
                ' ToString shows an empty (DBNull) field as blank. Dato is never empty here, as
                ' the query matches it.
                Dim item As New ListViewItem(dr("Event").ToString)
                item.SubItems.Add(dr("Event_Type").ToString)
                item.SubItems.Add(dr("Contact_Person").ToString)
                item.SubItems.Add(dr("Contact_Number").ToString)
                item.SubItems.Add(dr("Time").ToString)
                item.SubItems.Add(dr("Dato"))
                item.SubItems.Add(dr("Details").ToString)

                ListView1.Items.Add(item)
            End While
            dr.Close()
            ' Closing here and again in Finally does no harm, because Close on a closed connection
            ' does nothing.
            objcon12.con.Close()
        Catch obex As OleDbException
            MessageBox.Show(obex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closing the connection on an error also closes the reader left open on it.
            objcon12.con.Close()
        End Try
    End Sub
    Private Sub listcol()
        With ListView1
            ' Clear removes the columns as well as the items. Seven columns are then added in the
            ' same order as the seven values FillListView puts in each row.
            .Clear()
            .View = View.Details
            .FullRowSelect = True
            .GridLines = True
            .Columns.Add("Event", 125)
            .Columns.Add("Event Type", 125)
            .Columns.Add("Contact Person", 150)
            .Columns.Add("Contact Number", 125)
            .Columns.Add("Time", 125)
            .Columns.Add("Date", 125)
            .Columns.Add("Details", 225)
        End With
    End Sub
    Public Sub FillListView2(ByVal ListView2 As ListView)
        Try
            ListView2.Items.Clear()
            ' This uses the same date literal as FillListView, matched against the fup column.
            sSqls = "select * from Customers where (fup=#" & frmMain.ToolStripLabel1.Text & "#)"
            If objcon121.con.State = ConnectionState.Closed Then
                objcon121.con.Open()
            End If
            cmd111 = New OleDbCommand(sSqls, objcon121.con)
            dr12 = cmd111.ExecuteReader
            If Not (dr12.HasRows) Then
                objPlayer.Stop()
            End If
            While dr12.Read
                Dim item As New ListViewItem(dr12("policy_no").ToString)
                item.SubItems.Add(dr12("short_name").ToString)
                item.SubItems.Add(dr12("mode").ToString)
                item.SubItems.Add(dr12("instl_prem").ToString)
                item.SubItems.Add(dr12("fup"))
                ListView2.Items.Add(item)
            End While
            dr12.Close()
            objcon121.con.Close()
        Catch obex As OleDbException
            MessageBox.Show(obex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            objcon121.con.Close()
        End Try
    End Sub
    Public Sub FillListView3(ByVal ListView3 As ListView)
        Try
            ListView3.Items.Clear()
            ' There is no date filter, and each row gets four values with no date column.
            sSqlsl = "select * from Customers where status=41"
            If objcon1212.con.State = ConnectionState.Closed Then
                objcon1212.con.Open()
            End If
            cmd1111 = New OleDbCommand(sSqlsl, objcon1212.con)
            dr122 = cmd1111.ExecuteReader
            If Not (dr122.HasRows) Then
                objPlayer.Stop()
            End If
            While dr122.Read
                Dim item As New ListViewItem(dr122("policy_no").ToString)
                item.SubItems.Add(dr122("short_name").ToString)
                item.SubItems.Add(dr122("mode").ToString)
                item.SubItems.Add(dr122("instl_prem").ToString)
                ListView3.Items.Add(item)
            End While
            dr122.Close()
            objcon1212.con.Close()
        Catch obex As OleDbException
            MessageBox.Show(obex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            objcon1212.con.Close()
        End Try
    End Sub
End Class
