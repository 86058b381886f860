Imports Gold_RemindBoard.workIni
Imports Xunit

''' <summary>
''' Drives the reminder pages of the running program and checks both the controls and the data ini
''' that backs them.
''' </summary>
Public Class ReminderTests
    ''' <summary>
    ''' Back colour of the editor group just after a save; typing again turns it grey, as the edit
    ''' test shows.
    ''' </summary>
    Private Shared ReadOnly Saved As Color = Color.FromArgb(191, 210, 234)

    ''' <summary>Stores reminders as the program does, title then date offset from today and priority.</summary>
    Private Shared Function Store(ParamArray reminders As (Title As String, Days As Integer, Priority As String)()) As IniReader
        RunningApp.Reset()
        ' The data file's folder is made first so the file can be written right after Reset;
        ' Store() with no reminders leaves only the reset state.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(RunningApp.DataIni))
        Dim data As New IniReader(RunningApp.DataIni)
        For Each r In reminders
            data.Write(r.Title, "Priority", r.Priority)
            data.Write(r.Title, "Label", "popis " & r.Title)
            data.Write(r.Title, "State", "Plánováno")
            data.Write(r.Title, "Date", CStr(Today.AddDays(r.Days)))
            data.Write(r.Title, "Create", CStr(Today))
        Next
        Return data
    End Function

    Private Shared Sub ShowPage(app As RunningApp, index As Integer)
        app.Ui(Sub() app.Form.XtraTabControl2.SelectedTabPageIndex = index)
    End Sub

    <Fact>
    Public Sub CreateSavesTheReminderAndRefusesEmptyOrExistingTitles()
        Store()
        Using app As New RunningApp()
            ShowPage(app, 2)
            app.Ui(Sub()
                       app.Form.tbEditName.Text = "Nákup"
                       app.Form.tbEditLabel.Text = "mléko"
                       app.Form.tbEditDate.Value = Today.AddDays(3)
                       app.Form.cbEditPriority.Text = "Vysoká"
                       app.Form.cbEditState.Text = "Čeká se"
                   End Sub)
            ' KryptonButton10 creates the reminder from the editor fields on page 2.
            app.Click(app.Form.KryptonButton10)
            app.Settle()
            Dim data As New IniReader(RunningApp.DataIni)
            Assert.Equal({"Nákup"}, data.GetSectionNames())
            Assert.Equal("mléko", data.ReadString("Nákup", "Label", ""))
            Assert.Equal("Vysoká", data.ReadString("Nákup", "Priority", ""))
            Assert.Equal("Čeká se", data.ReadString("Nákup", "State", ""))
            Assert.Equal(Today.AddDays(3), CDate(data.ReadString("Nákup", "Date", "")))
            Assert.Equal({"Nákup"}, app.Ui(Function() app.Form.lbReminder.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()))
            ' The name field is emptied after a save, so the next click sends an empty title and
            ' is refused.
            Assert.Equal("", app.Ui(Function() app.Form.tbEditName.Text))

            app.Click(app.Form.KryptonButton10)
            Assert.Equal("Nezadali jste nadpis upomínky", RunningApp.AnswerOk())

            app.Ui(Sub()
                       app.Form.tbEditName.Text = "Nákup"
                       app.Form.tbEditLabel.Text = "chleba"
                   End Sub)
            app.Click(app.Form.KryptonButton10)
            Assert.StartsWith("Upomínka s tímto názvem již existuje", RunningApp.AnswerOk())
            ' The second "Nákup" was refused without overwriting: the stored label is still the
            ' first one.
            Assert.Equal("mléko", data.ReadString("Nákup", "Label", ""))
        End Using
    End Sub

    <Fact>
    Public Sub BoardShowsSevenCardsFromTheEarliestAndPagesForward()
        ' By date the order is a(-2), b(0), c(1), d(2), e(3), f(4), g(5), h(7); seven cards show a
        ' to g, the back button hides on the first page, and no slot is free, so the create panel
        ' hides too.
        Store(("h", 7, "Nízká"), ("a", -2, "Vysoká"), ("b", 0, "Nejvyšší"), ("c", 1, "Žádná"),
              ("d", 2, "Normální"), ("e", 3, "Nezadáno"), ("f", 4, "Nízká"), ("g", 5, "Nízká"))
        Using app As New RunningApp()
            ShowPage(app, 1)
            Dim f = app.Form
            Assert.Equal("a", app.Ui(Function() f.KryptonLabel36.Text))
            Assert.Equal("popis a", app.Ui(Function() f.KryptonLabel37.Text))
            Assert.Equal("g", app.Ui(Function() f.KryptonLabel92.Text))
            Assert.True(app.Ui(Function() f.KryptonButton19.Visible))
            Assert.False(app.Ui(Function() f.KryptonButton20.Visible))
            Assert.False(app.Ui(Function() f.panVytvořUpomínku.Visible))

            ' Priority colours and the border: overdue red in Color2, due today red in Color1.
            Assert.Equal(Color.FromArgb(139, 222, 255), app.Ui(Function() f.KryptonGroup10.StateCommon.Back.Color1))
            Assert.Equal(Color.Red, app.Ui(Function() f.KryptonGroup10.StateCommon.Border.Color2))
            Assert.Equal(Color.FromArgb(113, 214, 255), app.Ui(Function() f.KryptonGroup11.StateCommon.Back.Color1))
            Assert.Equal(Color.Red, app.Ui(Function() f.KryptonGroup11.StateCommon.Border.Color1))
            Assert.Equal(Color.FromArgb(188, 207, 231), app.Ui(Function() f.KryptonGroup12.StateCommon.Border.Color1))
            Assert.Equal(Color.FromArgb(188, 207, 231), app.Ui(Function() f.KryptonGroup12.StateCommon.Border.Color2))

            ' Forward moves the window by one, to b through h; h is the last reminder, so forward
            ' hides and back shows.
            app.Click(f.KryptonButton19)
            app.Settle()
            Assert.Equal("b", app.Ui(Function() f.KryptonLabel36.Text))
            Assert.Equal("h", app.Ui(Function() f.KryptonLabel92.Text))
            Assert.False(app.Ui(Function() f.KryptonButton19.Visible))
            Assert.True(app.Ui(Function() f.KryptonButton20.Visible))
            app.Click(f.KryptonButton20)
            app.Settle()
            Assert.Equal("a", app.Ui(Function() f.KryptonLabel36.Text))
        End Using
    End Sub

    <Fact>
    Public Sub NewReminderPanelStandsInTheFirstFreeSlotAndOpensTheEditor()
        ' Three reminders fill three cards; KryptonGroup14 stays hidden, and the create panel
        ' moves to the first empty slot at the asserted point.
        Store(("a", 1, "Nízká"), ("b", 2, "Nízká"), ("c", 3, "Nízká"))
        Using app As New RunningApp()
            ShowPage(app, 1)
            Dim f = app.Form
            Assert.True(app.Ui(Function() f.KryptonGroup12.Visible))
            Assert.False(app.Ui(Function() f.KryptonGroup14.Visible))
            Assert.True(app.Ui(Function() f.panVytvořUpomínku.Visible))
            Assert.Equal(New Point(301, 314), app.Ui(Function() f.panVytvořUpomínku.Location))
            ' KryptonButton22 on the create panel switches to editor page 2 and puts focus on the
            ' name field.
            app.Click(f.KryptonButton22)
            app.Settle()
            Assert.Equal(2, app.Ui(Function() f.XtraTabControl2.SelectedTabPageIndex))
            Assert.True(app.Ui(Function() f.tbEditName.Focused))
        End Using
    End Sub

    <Fact>
    Public Sub EditLoadsTheCardsReminderAndSavesTheChange()
        Dim data = Store(("a", 1, "Nízká"), ("b", 2, "Vysoká"))
        Using app As New RunningApp()
            ShowPage(app, 1)
            Dim f = app.Form
            ' KryptonButton7 edits the second card, b, and loads it into the editor with its
            ' description, priority and date.
            app.Click(f.KryptonButton7)
            app.Settle()
            Assert.Equal(2, app.Ui(Function() f.XtraTabControl2.SelectedTabPageIndex))
            Assert.Equal("b", app.Ui(Function() CStr(f.lbReminder.SelectedItem)))
            Assert.Equal("popis b", app.Ui(Function() f.KryptonTextBox1.Text))
            Assert.Equal("Vysoká", app.Ui(Function() f.KryptonComboBox1.Text))
            Assert.Equal(Today.AddDays(2), app.Ui(Function() f.KryptonDateTimePicker1.Value.Date))

            app.Ui(Sub()
                       f.KryptonTextBox1.Text = "nový popis"
                       f.KryptonComboBox2.Text = "Hotovo"
                   End Sub)
            app.Click(f.KryptonButton21)
            app.Settle()
            Assert.Equal("nový popis", data.ReadString("b", "Label", ""))
            Assert.Equal("Hotovo", data.ReadString("b", "State", ""))
            Assert.Equal(Saved, app.Ui(Function() f.KryptonGroup18.StateCommon.Back.Color1))
            app.Ui(Sub() f.KryptonTextBox1.Text = "ještě jinak")
            ' Any change after a save turns the group grey again, marking the editor as unsaved.
            Assert.Equal(Color.FromArgb(244, 244, 244), app.Ui(Function() f.KryptonGroup18.StateCommon.Back.Color1))

            ' Choosing another list entry reloads the editor fields from that reminder.
            app.Ui(Sub() f.lbReminder.SelectedIndex = 0)
            Assert.Equal("popis a", app.Ui(Function() f.KryptonTextBox1.Text))

            ' A reminder whose date can't be read still loads its own priority, state and creation.
            data.Write("c", "Priority", "Nejvyšší")
            data.Write("c", "State", "Hotovo")
            data.Write("c", "Create", "jindy")
            ' Leaving page 2 and coming back rebuilds the list so that c appears; choosing a first
            ' makes the choice of c a real change that loads it.
            ShowPage(app, 0)
            ShowPage(app, 2)
            app.Ui(Sub() f.lbReminder.SelectedItem = "a")
            app.Ui(Sub() f.lbReminder.SelectedItem = "c")
            Assert.Equal({"Nejvyšší", "Hotovo", "jindy"}, app.Ui(Function() {f.KryptonComboBox1.Text, f.KryptonComboBox2.Text, f.KryptonLabel7.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAndDeleteInTheEditorWarnWhenNothingIsPicked()
        Store(("a", 1, "Nízká"))
        Using app As New RunningApp()
            ShowPage(app, 2)
            ' With nothing chosen in the list, both save and delete answer with a message box
            ' instead of acting.
            app.Click(app.Form.KryptonButton21)
            Assert.Equal("Nelze uložit změny, protože nebyla zvolena upomínka k úpravě", RunningApp.AnswerOk())
            app.Click(app.Form.KryptonButton23)
            Assert.Equal("Nejprve vyberte upomínku, kterou chcete smazat", RunningApp.AnswerOk())
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheReminderAfterYesAndTheCardsMoveUp()
        Dim data = Store(("a", 1, "Nízká"), ("b", 2, "Nízká"), ("c", 3, "Nízká"))
        Using app As New RunningApp()
            ShowPage(app, 1)
            Dim f = app.Form
            app.Click(f.KryptonButton5)
            ' Answering Ne keeps all three sections.
            Assert.Equal("Chcete opravdu vybranou upomínku odstranit?", RunningApp.Answer("Ne"))
            Assert.Equal(3, data.GetSectionNames().Count)
            app.Click(f.KryptonButton5)
            RunningApp.Answer("Ano")
            app.Settle()
            Assert.Equal({"b", "c"}, data.GetSectionNames())
            ' After a is deleted the cards move up: b stands first, and the third slot,
            ' KryptonGroup12, hides.
            Assert.Equal("b", app.Ui(Function() f.KryptonLabel36.Text))
            Assert.False(app.Ui(Function() f.KryptonGroup12.Visible))

            ShowPage(app, 2)
            app.Ui(Sub() f.lbReminder.SelectedItem = "c")
            Assert.Equal("c", app.Ui(Function() CStr(f.lbReminder.SelectedItem)))
            ' Delete on the editor page asks the same question and, after Ano, removes c from both
            ' the file and the list.
            app.Click(f.KryptonButton23)
            Assert.Equal("Chcete opravdu vybranou upomínku odstranit?", RunningApp.Answer("Ano"))
            app.Settle()
            Assert.Equal({"b"}, data.GetSectionNames())
            Assert.Equal({"b"}, app.Ui(Function() f.lbReminder.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub HomeCountsOverdueTodayAndUpcomingReminders()
        ' a is overdue, b due today, and c and d upcoming, which gives 1, 1, 2 and a total of 4.
        Store(("a", -3, "Nízká"), ("b", 0, "Nízká"), ("c", 1, "Nízká"), ("d", 30, "Nízká"))
        Using app As New RunningApp()
            Dim f = app.Form
            Assert.Equal({"1", "1", "2"}, app.Ui(Function() {f.KryptonLabel100.Text, f.KryptonLabel101.Text, f.KryptonLabel102.Text}))
            Assert.Equal("4", app.Ui(Function() f.lblStatSumReminds.Text))
            ShowPage(app, 1)
            ' Counts taken again after the board has been shown stay the same, so a second count
            ' doesn't add to the first.
            ShowPage(app, 0)
            Assert.Equal({"1", "1", "2"}, app.Ui(Function() {f.KryptonLabel100.Text, f.KryptonLabel101.Text, f.KryptonLabel102.Text}))
            ' The link's help box explains the three numbers.
            app.Raise(f.KryptonLinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.StartsWith("První číslo znamená počet upomínek se starším datem.", RunningApp.AnswerOk())
        End Using
    End Sub

    <Fact>
    Public Sub CalendarStartsJanuary2011OnSaturday()
        Store()
        Using app As New RunningApp()
            Dim f = app.Form
            app.Ui(Sub()
                       ' Page 5 is hidden by default, so it is shown before being chosen.
                       f.XtraTabControl2.TabPages(5).PageVisible = True
                       f.XtraTabControl2.SelectedTabPageIndex = 5
                       f.KryptonComboBox4.Text = "Leden 2011"
                   End Sub)
            ' 1 January 2011 fell on a Saturday; in a grid whose week starts on Monday it takes
            ' the sixth cell, so the first cell stays hidden.
            Assert.Equal({False, True}, app.Ui(Function() {f.kal1_1.Visible, f.kal1_6.Visible}))
            Assert.Equal("1.", app.Ui(Function() f.lblkal1_6.Text))
        End Using
    End Sub
End Class
