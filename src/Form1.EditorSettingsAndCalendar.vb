' Runs the reminder board's per-card buttons, the reminder editor, the settings tab and a small
' month calendar on the main form. Each reminder is a section in iniRemind, named by a card's
' title label or by the lbReminder entry, and holds Label, Priority, State, Create and Date keys.
' Cards and the editor read these keys, while the save and delete handlers write or remove
' sections and delete handlers then rerun XtraTabControl2_SelectedPageChanged to rebuild the view.
' Unsaved edits are tracked only through colours: a save paints the editor group light blue, and
' the first later change to an editor field turns it grey. Settings controls mark unsaved changes
' the same way, and two buttons add or remove an autostart value under the machine-wide Run
' registry key.
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Fills the seventh card from the section named in KryptonLabel86, using "-?-" for any missing
    ''' key, then colours the card's background by priority and its border by comparing the reminder
    ''' date with the calendar's today.
    ''' </summary>
    Private Sub UpRefresh7()
        KryptonLabel92.Text = KryptonLabel86.Text
        KryptonLabel91.Text = iniRemind.ReadString(KryptonLabel86.Text, "Label", "-?-")
        KryptonLabel89.Text = "Priorita: " & iniRemind.ReadString(KryptonLabel86.Text, "Priority", "-?-")
        KryptonLabel88.Text = "Stav: " & iniRemind.ReadString(KryptonLabel86.Text, "State", "-?-")
        KryptonLabel87.Text = "Vytvořeno: " & iniRemind.ReadString(KryptonLabel86.Text, "Create", "-?-")
        KryptonLabel90.Text = "Datum: " & iniRemind.ReadString(KryptonLabel86.Text, "Date", "-?-")

        ' The tests match the whole label text, prefix included, so a stored priority outside
        ' these six strings leaves the background colour as it was; the strings map in order to
        ' PriorityColor indexes 0 through 5, for example "Normální" gives index 3.
        If KryptonLabel89.Text = "Priorita: Nezadáno" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel89.Text = "Priorita: Žádná" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel89.Text = "Priorita: Nízká" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel89.Text = "Priorita: Normální" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel89.Text = "Priorita: Vysoká" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel89.Text = "Priorita: Nejvyšší" Then
            KryptonGroup17.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' CDate throws on "-?-" or any unparseable date, and the Catch then resets both border
        ' colours to the neutral blue, the same result as a future date.
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel86.Text, "Date", "-?-")

            ' Today's date puts red in Color1, a past date puts red in Color2, and a future date
            ' keeps both neutral, so the red side of the border tells a due reminder from an
            ' overdue one.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup17.StateCommon.Border.Color1 = Color.Red
                KryptonGroup17.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup17.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup17.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup17.StateCommon.Border.Color2 = Color.Red
                KryptonGroup17.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            KryptonGroup17.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup17.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub


    Private Sub KryptonButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton19.Click
        ' zobrazenoOd is the shared offset read by ReminderBoardCreator; this button adds one and
        ' KryptonButton20 subtracts one, and neither handler checks a bound before rebuilding the
        ' board.
        zobrazenoOd = zobrazenoOd + 1

        ReminderBoardCreator()
    End Sub

    Private Sub KryptonButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton20.Click
        zobrazenoOd = zobrazenoOd - 1

        ReminderBoardCreator()
    End Sub
    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click


        ' Each card's delete button works the same way and differs only in the label it reads:
        ' buttons 5, 6, 8, 11, 13, 15 and 17 use labels 42, 43, 50, 62, 71, 79 and 86. The whole
        ' section goes after a Yes, and the page handler is rerun so the board no longer shows it.
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel42.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If




    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel43.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel50.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton11.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel62.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel71.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton15.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel79.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton17.Click
        If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            iniRemind.DeleteSection(KryptonLabel86.Text)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click

        ' Each card's edit button opens tab index 2 and selects the card's reminder by name; that
        ' selection raises lbReminder_SelectedValueChanged, which loads the editor fields, so the
        ' tab must be set and the list item chosen in this order for the editor to show the card.
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel42.Text
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel43.Text
    End Sub

    Private Sub KryptonButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel50.Text
    End Sub

    Private Sub KryptonButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton12.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel62.Text
    End Sub

    Private Sub KryptonButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton14.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel71.Text
    End Sub

    Private Sub KryptonButton16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton16.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel79.Text
    End Sub

    Private Sub KryptonButton18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton18.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        lbReminder.SelectedItem = KryptonLabel86.Text
    End Sub

    Private Sub KryptonButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton21.Click
        ' A negative SelectedIndex means nothing is chosen, so nothing is written; the section
        ' name is always taken from the list item, never from a text box.
        If lbReminder.SelectedIndex < 0 Then
            KryptonMessageBox.Show("Nelze uložit změny, protože nebyla zvolena upomínka k úpravě", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Only four keys are rewritten; Create is left untouched, so a reminder keeps its
            ' creation stamp across edits.
            iniRemind.Write(lbReminder.SelectedItem.ToString, "Priority", KryptonComboBox1.Text)
            iniRemind.Write(lbReminder.SelectedItem.ToString, "Label", KryptonTextBox1.Text)
            iniRemind.Write(lbReminder.SelectedItem.ToString, "State", KryptonComboBox2.Text)
            ' The date is stored as the picker's formatted Text, the same string that CDate parses
            ' back when the card or the editor loads it.
            iniRemind.Write(lbReminder.SelectedItem.ToString, "Date", KryptonDateTimePicker1.Text)
            ' This exact blue marks the editor as saved; KryptonComboBox1_SelectedIndexChanged
            ' compares against the same ARGB value, so both places must change together.
            KryptonGroup18.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)

            Me.Refresh()
        End If

    End Sub

    Private Sub KryptonButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton22.Click
        XtraTabControl2.SelectedTabPageIndex = 2
        tbEditName.Focus()
    End Sub

    ''' <summary>
    ''' This assignment order matters. CDate throws on an empty or unparseable date, so it comes
    ''' last, and the empty Catch then leaves only the date picker at its previous value.
    ''' </summary>
    Private Sub lbReminder_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbReminder.SelectedValueChanged
        Try
            ' Each read defaults to "", so a missing key blanks its field; when the selection is
            ' cleared, SelectedItem is Nothing, ToString throws, and the fields keep their old
            ' values.
            KryptonTextBox1.Text = iniRemind.ReadString(lbReminder.SelectedItem.ToString, "Label", "")
            KryptonComboBox1.Text = iniRemind.ReadString(lbReminder.SelectedItem.ToString, "Priority", "")
            KryptonComboBox2.Text = iniRemind.ReadString(lbReminder.SelectedItem.ToString, "State", "")
            KryptonLabel7.Text = iniRemind.ReadString(lbReminder.SelectedItem.ToString, "Create", "")
            KryptonDateTimePicker1.Value = CDate(iniRemind.ReadString(lbReminder.SelectedItem.ToString, "Date", ""))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub KryptonComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonComboBox1.SelectedIndexChanged, KryptonComboBox2.SelectedIndexChanged

        ' The colour moves from blue to grey only once per save, so the repaint runs only on the
        ' first change. The date picker, the label text box and the list selection call this
        ' handler with Nothing arguments to share that rule.
        If KryptonGroup18.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234) Then
            KryptonGroup18.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
            Me.Refresh()
        End If
    End Sub

    Private Sub KryptonDateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonDateTimePicker1.ValueChanged
        KryptonComboBox1_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub KryptonTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTextBox1.TextChanged
        KryptonComboBox1_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub lbReminder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbReminder.SelectedIndexChanged
        ' Choosing another reminder therefore counts as a change and greys a saved editor, even
        ' before any field is touched.
        KryptonComboBox1_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub cbEditPriority_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEditPriority.SelectedIndexChanged, cbEditState.SelectedIndexChanged
        ' The same saved-to-grey rule for KryptonGroup13, fed by the cbEdit and tbEdit controls;
        ' tbEditDate and both text boxes route here too.
        If KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234) Then
            KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
            Me.Refresh()
        End If
    End Sub

    Private Sub tbEditDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditDate.ValueChanged
        cbEditPriority_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub tbEditLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditLabel.TextChanged, tbEditName.TextChanged
        cbEditPriority_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton23.Click

        ' OrElse keeps ToString from being called on Nothing, and the empty-string test rejects an
        ' item whose text is blank.
        If lbReminder.SelectedItem Is Nothing OrElse lbReminder.SelectedItem.ToString = "" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete smazat", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If KryptonMessageBox.Show("Chcete opravdu vybranou upomínku odstranit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                iniRemind.DeleteSection(lbReminder.SelectedItem.ToString)
                ' After the section is removed the editor fields are reset to placeholder values
                ' before the view is rebuilt; the date picker keeps its last value.
                KryptonTextBox1.Text = ""
                KryptonLabel7.Text = "-?-"
                KryptonComboBox1.Text = "Nezadáno"
                KryptonComboBox2.Text = "Nezadáno"
                XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
            End If
        End If

    End Sub

    Private Sub KryptonTrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTrackBar1.ValueChanged
        ' The track bar, both check boxes and KryptonComboBox3 share this marker: a pink panel, an
        ' unsaved-state caption and a visible save button. Nothing is persisted until btnSetSave
        ' is used.
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    Private Sub KryptonCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckBox1.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    Private Sub KryptonCheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckBox3.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    Private Sub KryptonButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton25.Click
        Try
            ' Opening HKLM Run for writing needs administrator rights; if it fails, or OpenSubKey
            ' returns Nothing and SetValue throws, the outer Catch asks the user to retry as
            ' administrator. The value points at the executable in the application directory.
            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).SetValue("Gold! RemindBoard", My.Application.Info.DirectoryPath & "\Gold! RemindBoard GG.exe")
            Try
                ' The copy parked under Run- is then dropped; the inner Catch swallows a missing
                ' key or value, so adding still reports success.
                My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run-", True).DeleteValue("Gold! RemindBoard")
            Catch ex As Exception

            End Try
            KryptonMessageBox.Show("Program přidán", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            KryptonMessageBox.Show("Pokuste se program spustit jako správce a akci opakujte", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub KryptonButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton26.Click
        Try
            ' Removal parks the entry under "Run-" first, creating that key when it is missing.
            My.Computer.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run-").SetValue("Gold! RemindBoard", My.Application.Info.DirectoryPath & "\Gold! RemindBoard GG.exe")
            Try
                ' Removing the value from Run can fail when it is already absent, and the inner
                ' Catch keeps that from turning into the administrator message.
                My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("Gold! RemindBoard")
            Catch ex As Exception

            End Try
            KryptonMessageBox.Show("Program odebrán", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            KryptonMessageBox.Show("Pokuste se program spustit jako správce a akci opakujte", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub KryptonButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton24.Click
        Try
            ' Starts the companion executable from the application directory; a missing file or a
            ' failed start ends in the error box instead of an exception.
            Process.Start(My.Application.Info.DirectoryPath & "\Gold! RemindBoard GG.exe")

        Catch ex As Exception
            KryptonMessageBox.Show("Problém se spuštěním rozšíření", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub KryptonComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonComboBox3.SelectedIndexChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    Private Sub KryptonLabel106_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonComboBox4.SelectedIndexChanged

        ' The calendar is a grid of kalR_C cells with lblkalR_C day labels, six rows of seven
        ' columns, with Monday as column 1: 1 January 2011 was a Saturday and lands in column 6,
        ' and 1 February 2011 was a Tuesday and lands in column 2. Only rows 1, 5 and 6 have their
        ' visibility switched, and selectedMonth gets the yyyyMM key that the day handler matches.
        ' Any other combo text leaves the grid and selectedMonth unchanged.
        If KryptonComboBox4.Text = "Leden 2011" Then

            selectedMonth = "201101"
            kal1_1.Visible = False
            kal1_2.Visible = False
            kal1_3.Visible = False
            kal1_4.Visible = False
            kal1_5.Visible = False
            kal1_6.Visible = True
            kal1_7.Visible = True

            kal5_1.Visible = True
            kal5_2.Visible = True
            kal5_3.Visible = True
            kal5_4.Visible = True
            kal5_5.Visible = True
            kal5_6.Visible = True
            kal5_7.Visible = True

            kal6_1.Visible = True
            kal6_2.Visible = False
            kal6_3.Visible = False
            kal6_4.Visible = False
            kal6_5.Visible = False
            kal6_6.Visible = False
            kal6_7.Visible = False
            ' Setting lblkal1_1 raises its TextChanged handler whenever the text differs, which
            ' rebuilds the reminder list in KryptonLabel107 for the new month.
            lblkal1_1.Text = "1."
            lblkal1_6.Text = "1."
            lblkal1_7.Text = "2."
            lblkal2_1.Text = "3."
            lblkal2_2.Text = "4."
            lblkal2_3.Text = "5."
            lblkal2_4.Text = "6."
            lblkal2_5.Text = "7."
            lblkal2_6.Text = "8."
            lblkal2_7.Text = "9."
            lblkal3_1.Text = "10."
            lblkal3_2.Text = "11."
            lblkal3_3.Text = "12."
            lblkal3_4.Text = "13."
            lblkal3_5.Text = "14."
            lblkal3_6.Text = "15."
            lblkal3_7.Text = "16."
            lblkal4_1.Text = "17."
            lblkal4_2.Text = "18."
            lblkal4_3.Text = "19."
            lblkal4_4.Text = "20."
            lblkal4_5.Text = "21."
            lblkal4_6.Text = "22."
            lblkal4_7.Text = "23."
            lblkal5_1.Text = "24."
            lblkal5_2.Text = "25."
            lblkal5_3.Text = "26."
            lblkal5_4.Text = "27."
            lblkal5_5.Text = "28."
            lblkal5_6.Text = "29."
            lblkal5_7.Text = "30."
            lblkal6_1.Text = "31."
        ElseIf KryptonComboBox4.Text = "Únor 2011" Then

            selectedMonth = "201102"
            kal1_1.Visible = False
            kal1_2.Visible = True
            kal1_3.Visible = True
            kal1_4.Visible = True
            kal1_5.Visible = True
            kal1_6.Visible = True
            kal1_7.Visible = True

            kal5_1.Visible = True
            ' February 2011 has 28 days and ends in row 5, column 1, so the rest of row 5 and all
            ' of row 6 are hidden.
            kal5_2.Visible = False
            kal5_3.Visible = False
            kal5_4.Visible = False
            kal5_5.Visible = False
            kal5_6.Visible = False
            kal5_7.Visible = False

            kal6_1.Visible = False
            kal6_2.Visible = False
            kal6_3.Visible = False
            kal6_4.Visible = False
            kal6_5.Visible = False
            kal6_6.Visible = False
            kal6_7.Visible = False

            lblkal1_2.Text = "1."
            lblkal1_3.Text = "2."
            lblkal1_4.Text = "3."
            lblkal1_5.Text = "4."
            lblkal1_6.Text = "5."
            lblkal1_7.Text = "6."
            lblkal2_1.Text = "7."
            lblkal2_2.Text = "8."
            lblkal2_3.Text = "9."
            lblkal2_4.Text = "10."
            lblkal2_5.Text = "11."
            lblkal2_6.Text = "12."
            lblkal2_7.Text = "13."
            lblkal3_1.Text = "14."
            lblkal3_2.Text = "15."
            lblkal3_3.Text = "16."
            lblkal3_4.Text = "17."
            lblkal3_5.Text = "18."
            lblkal3_6.Text = "19."
            lblkal3_7.Text = "20."
            lblkal4_1.Text = "21."
            lblkal4_2.Text = "22."
            lblkal4_3.Text = "23."
            lblkal4_4.Text = "24."
            lblkal4_5.Text = "25."
            lblkal4_6.Text = "26."
            lblkal4_7.Text = "27."
            lblkal5_1.Text = "28."

        End If

    End Sub

    Private Sub lblkal1_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblkal1_1.TextChanged

        ' Lists the reminders whose TempListBox1 entry falls on the day in lblkal1_1. An entry is
        ' read as eight date digits, yyyyMMdd, then one separator character, then text. For
        ' example, "20110115 Meeting" matches selectedMonth "201101"; its day part "15" is
        ' compared numerically with "15." after the dot is removed; and Remove(0, 9) leaves
        ' "Meeting".
        Dim remindersOfDay As String = ""
        Try

            ' The loop count comes from the iniRemind section names, while the items are read from
            ' TempListBox1; any exception, such as a short entry or an index past the list, ends
            ' the scan, and Finally still shows what was collected.
            For i = 0 To iniRemind.GetSectionNames.Count - 1
                If TempListBox1.Items(i).ToString.Substring(0, 6) = selectedMonth And Int(TempListBox1.Items(i).ToString.Substring(6, 2)) = lblkal1_1.Text.Replace(".", "") Then

                    If remindersOfDay = "" Then
                        remindersOfDay = TempListBox1.Items(i).ToString.Remove(0, 9)
                    Else
                        remindersOfDay = remindersOfDay & vbCrLf & TempListBox1.Items(i).ToString.Remove(0, 9)
                    End If
                End If
            Next
        Catch ex As Exception

        Finally
            KryptonLabel107.Text = remindersOfDay

        End Try
    End Sub

    Private Sub KryptonButton70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton70.Click
        Try
            ' Reuses the launch button's handler, which already reports its own failures.
            KryptonButton24_Click(Nothing, Nothing)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        ' Explains the three counters shown elsewhere on the form: reminders with an earlier date,
        ' reminders set for today and reminders still to come.
        KryptonMessageBox.Show("První číslo znamená počet upomínek se starším datem." & vbCrLf & "Druhé číslo je počet upomínek nastavených pro dnešek" & vbCrLf & "A třetí číslo je počet upomínek, na které teprve příjde řada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
