Imports smartagents

''' <summary>
''' The start, agent setup, the main window's trial check, the reminder clock and Today's
''' Information List.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Disposes every open form of type T, hidden ones too, so that a later Shown(Of T) finds only
    ''' a window the step under test opens; the ToList copy is needed because disposing removes each
    ''' form from Application.OpenForms while the loop walks it.
    ''' </summary>
    Private Shared Sub Discard(Of T As Form)()
        For Each f In Application.OpenForms.OfType(Of T)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' A main window of its own, so that its Load runs again on the database as it stands.
    ''' </summary>
    Private Shared Function LoadMainWindow() As frmMain
        ' Show is what runs Load, where the install date and the trial check are handled; Hide
        ' afterwards keeps this extra window from being the one that Shown(Of frmMain) or
        ' MainWindow returns.
        Dim main As New frmMain
        main.Show()
        ' Load has already run during Show, and stopping the clock here keeps its ticks from
        ' acting on the rest of the test.
        Part(main, "Timer1").Enabled = False
        main.Hide()
        Return main
    End Function

    <Fact>
    Public Sub SplashOpensMainWindowWhenAnAgentIsOnRecord()
        Run(Sub()
                Dim main = MainWindow()
                Assert.NotNull(main)
                ' The main window writes today's short date into ToolStripLabel1 when it opens.
                Assert.Equal(Date.Now.ToShortDateString, Part(main, "ToolStripLabel1").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FreshDatabaseGoesThroughAgentSetupToMainWindow()
        Run(Sub()
                Discard(Of frmAgent)()
                Dim splash As New frmSplash
                splash.Show()
                ' At 99 the next tick is the splash's last; Run has emptied Agents, so that tick
                ' opens frmAgent instead of the main window.
                Part(splash, "ProgressBar1").Value = 99
                Invoke(splash, "Timer1_Tick", Nothing, EventArgs.Empty)
                Dim agent = Shown(Of frmAgent)()
                Assert.NotNull(agent)
                Assert.False(splash.Visible)

                Part(agent, "txtAgent_Code").Text = "A100"
                Part(agent, "txtAgent_Name").Text = "Ravi Kumar"
                Part(agent, "Button1").PerformClick()
                ' Agents holds exactly the code and the name, in that order, and the click stores
                ' one row.
                Assert.Equal(New Object() {"A100", "Ravi Kumar"}, Rows("select * from Agents").Single())
                Assert.Contains("Record Inserted Successfully ...", Boxes)
                Assert.False(agent.Visible)
                Assert.NotNull(Shown(Of frmMain)())
            End Sub)
    End Sub

    <Fact>
    Public Sub FirstLoadRecordsInstallDateAndShowsTodaysList()
        Run(Sub()
                Discard(Of frmReminders)()
                Dim main = LoadMainWindow()
                ' The install date is kept only in its cryption form: the stored text differs from
                ' today's date, and cryption turns it back into today's date.
                Dim stored = Rows("select * from insta").Single()(0)
                Assert.NotEqual(Date.Now.ToShortDateString, stored)
                Assert.Equal(Date.Now.ToShortDateString, main.cryption(stored))
                Assert.NotNull(Shown(Of frmReminders)())
            End Sub)
    End Sub

    <Fact>
    Public Sub TrialCheckOpensRegistrationPastTheTrialWithoutCodes()
        Run(Sub()
                Dim main As New frmMain
                Part(main, "Timer1").Enabled = False
                ' An install two days old is still inside the trial, so Load opens today's list
                ' and not registration.
                Exec("insert into insta values (?)", main.cryption(Date.Now.AddDays(-2).ToShortDateString))
                Discard(Of frmReminders)()
                Discard(Of frmRegister)()
                LoadMainWindow()
                Assert.NotNull(Shown(Of frmReminders)())
                Assert.Null(Shown(Of frmRegister)())

                ' At ten days the trial has run out, and since Run emptied every table there are
                ' no codes, so Load opens frmRegister instead of today's list.
                Exec("update insta set [date]=?", main.cryption(Date.Now.AddDays(-10).ToShortDateString))
                Discard(Of frmReminders)()
                LoadMainWindow()
                Assert.NotNull(Shown(Of frmRegister)())
                Assert.Null(Shown(Of frmReminders)())
            End Sub)
    End Sub

    <Fact>
    Public Sub ReminderClockOpensTodaysListOnlyForAReminderDueThisMinute()
        Run(Sub()
                Dim main = MainWindow()
                Discard(Of frmReminders)()
                ' Neither row is due now: the first is today but five minutes back, and the second
                ' is this minute but tomorrow.
                Exec("insert into Reminder values ('Call', 'Meeting', 'Ravi', '98', ?, ?, '')", Date.Now.AddMinutes(-5).ToShortTimeString, Day(Date.Today))
                Exec("insert into Reminder values ('Call', 'Meeting', 'Ravi', '98', ?, ?, '')", Date.Now.ToShortTimeString, Day(Date.Today.AddDays(1)))
                Invoke(main, "Timer1_Tick", Nothing, EventArgs.Empty)
                ' Each tick writes the current short time into ToolStripLabel2.
                Assert.Equal(Date.Now.ToShortTimeString, Part(main, "ToolStripLabel2").Text)
                Assert.Null(Shown(Of frmReminders)())

                ' This minute and the next, in case the minute turns during the tick.
                For Each due In {Date.Now, Date.Now.AddMinutes(1)}
                    Exec("insert into Reminder values ('Call', 'Meeting', 'Ravi', '98', ?, ?, '')", due.ToShortTimeString, Day(Date.Today))
                Next
                Invoke(main, "Timer1_Tick", Nothing, EventArgs.Empty)
                Assert.NotNull(Shown(Of frmReminders)())
                ' No message box appears while the list opens.
                Assert.Empty(Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub TodaysListShowsTodaysRemindersDuePremiumsAndLapsedPolicies()
        Run(Sub()
                MainWindow()
                Discard(Of frmReminders)()
                Exec("insert into Reminder values ('Renewal', 'Call', 'Ravi', '98', '10:00 AM', ?, 'Bring form')", Day(Date.Today))
                Exec("insert into Reminder values ('Birthday', 'Visit', 'Anil', '97', '11:00 AM', ?, '')", Day(Date.Today.AddDays(1)))
                Exec("insert into Customers (policy_no, short_name, mode, instl_prem, fup, status) values ('P1', 'Ravi', 'Y', 5000, ?, 21)", Day(Date.Today))
                Exec("insert into Customers (policy_no, short_name, mode, instl_prem, fup, status) values ('P2', 'Anil', 'H', 2500, ?, 41)", Day(Date.Today.AddDays(3)))
                ' Empty fields show blank and don't stop the lists.
                Exec("insert into Reminder (Event, Dato) values ('Visit', ?)", Day(Date.Today))
                Exec("insert into Customers (policy_no, fup, status) values ('P3', ?, 41)", Day(Date.Today))

                Dim list As New frmReminders
                list.Show()
                Dim reminders = Part(list, "ListView1").Items
                ' Worked case: the reminders list keeps the two Dato-today rows and drops
                ' tomorrow's Birthday; due holds fup-today policies P1 and P3, whatever their
                ' status; lapsed holds the status-41 policies P2 and P3, whatever their fup.
                Assert.Equal(2, reminders.Count)
                Assert.Equal("Renewal", reminders(0).Text)
                ' Subitem 6 is the note, the seventh and last column of the Reminder row.
                Assert.Equal("Bring form", reminders(0).SubItems(6).Text)
                Assert.Equal("", reminders(1).SubItems(1).Text)
                Dim due = Part(list, "ListView2").Items
                Assert.Equal(2, due.Count)
                Assert.Equal("P1", due(0).Text)
                Assert.Equal("", due(1).SubItems(1).Text)
                Dim lapsed = Part(list, "ListView3").Items
                Assert.Equal(2, lapsed.Count)
                Assert.Equal("P2", lapsed(0).Text)
                Assert.Equal("P3", lapsed(1).Text)
                Assert.Empty(Boxes)
                list.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub MenusOpenTheirWindowsInsideTheMainWindow()
        Run(Sub()
                Dim main = MainWindow()
                Discard(Of frmReminders)()
                Part(main, "RemindersToolStripMenuItem").PerformClick()
                ' Each menu item opens its window as a child of the main window.
                Assert.Same(main, Shown(Of frmReminders)().MdiParent)
                Part(main, "PremiumDepositToolStripMenuItem").PerformClick()
                Assert.Same(main, Shown(Of frmDeposits)().MdiParent)
                Part(main, "ToolStripButton5").PerformClick()
                Assert.Same(main, Shown(Of frmBranch)().MdiParent)
                ' The children are disposed so that later tests start with none of these windows
                ' open.
                For Each child In main.MdiChildren
                    child.Dispose()
                Next
            End Sub)
    End Sub
End Class
