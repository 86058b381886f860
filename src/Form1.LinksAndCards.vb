' Handles the form's link buttons, the activation-key reset, saving a new reminder, and filling
' six reminder cards. Three buttons open web or mail targets through the shell, and the End key on
' the key button clears the activation flag. The save handler checks the reminder's name, then
' writes Priority, Label, State, Date and Create keys into the iniRemind section named after the
' reminder. Each UpRefresh routine reads those same keys back for the name held in its own source
' label. It then colours one card's background from the priority text and its border from the
' stored date compared with tbEditDate's today date.
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Opens the author page through the shell's association for the target. Any exception from
    ''' Process.Start is swallowed, so a failure leaves no trace for the user.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Try
            Call Process.Start("http:\\author.example")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts the default mail handler for the mailto target. Unlike the two web buttons, a failure
    ''' here is reported to the user with a warning box captioned with the form's Text.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            Call Process.Start("mailto:author@author.example")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze spustit asociovaný program pro příkaz ""mailto:""", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the feedback page. As with KryptonButton3, any failure to launch is ignored without a
    ''' message.
    ''' </summary>
    Private Sub KryptonButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton37.Click
        Try
            Call Process.Start("http://author.example/feedback.aspx")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the End key reacts; every other key pressed while the button has focus passes through
    ''' unchanged.
    ''' </summary>
    Private Sub btnOverKlic_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles btnOverKlic.KeyDown
        If e.KeyCode = Keys.End Then
            lblActOverKlice.Text = "Program je připraven přijmout nový aktivační klíč"
            ' Clearing the flag here is the only way this file puts the form back into the state
            ' that accepts a new key. The label text set just above tells the user so.
            aktivováno = False
        End If
    End Sub

    ''' <summary>
    ''' Validates and saves a new reminder. The name in tbEditName becomes the iniRemind section, so
    ''' it must be non-empty and must not match any name already listed in lbReminder.
    ''' </summary>
    Private Sub KryptonButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton10.Click
        ' Starts optimistic and is cleared by either failed check. The duplicate check leaves the
        ' method directly, so in practice only the empty-name path reaches the final test with
        ' this flag False.
        Dim vyhodnoceni As Boolean = True

        If tbEditName.Text = "" Then
            KryptonMessageBox.Show("Nezadali jste nadpis upomínky", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            vyhodnoceni = False

        Else
            ' Linear scan over every listed name. An empty list skips the loop, so any non-empty
            ' name is accepted.
            For i As Integer = 0 To lbReminder.Items.Count - 1
                Try
                    ' Items are Objects, so this is a late-bound comparison. The surrounding Try
                    ' makes an item that cannot be compared count as "not equal" instead of
                    ' aborting the save.
                    If lbReminder.Items(i) = tbEditName.Text Then
                        vyhodnoceni = False
                        KryptonMessageBox.Show("Upomínka s tímto názvem již existuje. Zadejte název jiný.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Returns before anything is written, so a duplicate name never overwrites
                        ' an existing section's keys.
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
            Next

        End If

        If vyhodnoceni = True Then
            ' These five keys are exactly the ones UpRefresh1 to UpRefresh6 read back with a "-?-"
            ' default. Renaming a key here without changing them makes the cards show "-?-".
            iniRemind.Write(tbEditName.Text, "Priority", cbEditPriority.Text)
            iniRemind.Write(tbEditName.Text, "Label", tbEditLabel.Text)
            iniRemind.Write(tbEditName.Text, "State", cbEditState.Text)
            ' The date is stored as the picker's text. The cards later parse it with CDate, so it
            ' must stay in a format the current culture can convert back to a date.
            iniRemind.Write(tbEditName.Text, "Date", tbEditDate.Text)
            ' Creation date is today's date converted with CStr, so its text form follows the
            ' current culture's short date format.
            iniRemind.Write(tbEditName.Text, "Create", CStr(Today))
            ' Only the name, label, priority and state inputs are reset. tbEditDate keeps its
            ' value for the next reminder.
            tbEditName.Text = ""
            tbEditLabel.Text = ""
            ' Resets both combos to the "not entered" text, which the cards map to
            ' PriorityColor(0) when it is stored as a priority.
            cbEditPriority.Text = "Nezadáno"
            cbEditState.Text = "Nezadáno"
            ' Calls the tab control's page-changed handler directly with Nothing for sender and
            ' args to reload the listing. That handler must therefore not rely on either argument.
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
            ' Puts KryptonGroup13's background back to a fixed colour after the save. Refresh then
            ' repaints the form at once.
            KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Fills the first reminder card from the section whose name is in KryptonLabel42. That label
    ''' must be set before this runs, or every field shows the "-?-" default.
    ''' </summary>
    Private Sub UpRefresh1()
        ' Copies the section name into the card's title label.
        KryptonLabel36.Text = KryptonLabel42.Text
        KryptonLabel37.Text = iniRemind.ReadString(KryptonLabel42.Text, "Label", "-?-")
        KryptonLabel39.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel42.Text, "Priority", "-?-")
        KryptonLabel40.Text = "Stav: " + iniRemind.ReadString(KryptonLabel42.Text, "State", "-?-")
        KryptonLabel41.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel42.Text, "Create", "-?-")
        KryptonLabel38.Text = "Datum: " + iniRemind.ReadString(KryptonLabel42.Text, "Date", "-?-")

        ' Matches the composed "Priorita: " text against six fixed priority words, in
        ' PriorityColor index order 0 to 5. A missing key ("-?-") or any other word matches none,
        ' and the card keeps its previous background colour.
        If KryptonLabel39.Text = "Priorita: Nezadáno" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel39.Text = "Priorita: Žádná" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel39.Text = "Priorita: Nízká" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel39.Text = "Priorita: Normální" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel39.Text = "Priorita: Vysoká" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel39.Text = "Priorita: Nejvyšší" Then
            KryptonGroup10.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            ' Re-reads Date rather than parsing the "Datum: " label, because the label carries a
            ' prefix CDate cannot convert.
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel42.Text, "Date", "-?-")
            ' Same day as the picker's today date turns border Color1 red. For example, a reminder
            ' dated today gets Color1 red and Color2 the light colour.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup10.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup10.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup10.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup10.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup10.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup10.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' Reached when the stored date cannot be converted, for example the "-?-" default for
            ' a missing key. Both border colours fall back to the light colour, so the card looks
            ' like a future reminder.
            KryptonGroup10.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup10.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

    ''' <summary>
    ''' Same routine as UpRefresh1 for the second card. The section name comes from KryptonLabel43,
    ''' the title goes to KryptonLabel49, and the colours go to KryptonGroup11.
    ''' </summary>
    Private Sub UpRefresh2()
        KryptonLabel49.Text = KryptonLabel43.Text
        KryptonLabel48.Text = iniRemind.ReadString(KryptonLabel43.Text, "Label", "-?-")
        KryptonLabel46.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel43.Text, "Priority", "-?-")
        KryptonLabel45.Text = "Stav: " + iniRemind.ReadString(KryptonLabel43.Text, "State", "-?-")
        KryptonLabel44.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel43.Text, "Create", "-?-")
        KryptonLabel47.Text = "Datum: " + iniRemind.ReadString(KryptonLabel43.Text, "Date", "-?-")

        ' Only an exact match of the full prefixed text changes KryptonGroup11's background;
        ' unmatched priorities leave it as it was.
        If KryptonLabel46.Text = "Priorita: Nezadáno" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel46.Text = "Priorita: Žádná" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel46.Text = "Priorita: Nízká" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel46.Text = "Priorita: Normální" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel46.Text = "Priorita: Vysoká" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel46.Text = "Priorita: Nejvyšší" Then
            KryptonGroup11.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel43.Text, "Date", "-?-")
            ' Today, future and past cover every convertible date, so the border is always set
            ' either here or in the Catch below.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup11.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup11.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup11.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup11.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup11.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup11.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' A date that cannot be converted leaves both borders light rather than keeping an
            ' older red state.
            KryptonGroup11.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup11.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

    ''' <summary>
    ''' Third card: the name is read from KryptonLabel50 and shown in KryptonLabel56, and
    ''' KryptonGroup12 is coloured.
    ''' </summary>
    Private Sub UpRefresh3()
        KryptonLabel56.Text = KryptonLabel50.Text
        KryptonLabel55.Text = iniRemind.ReadString(KryptonLabel50.Text, "Label", "-?-")
        KryptonLabel53.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel50.Text, "Priority", "-?-")
        KryptonLabel52.Text = "Stav: " + iniRemind.ReadString(KryptonLabel50.Text, "State", "-?-")
        KryptonLabel51.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel50.Text, "Create", "-?-")
        KryptonLabel54.Text = "Datum: " + iniRemind.ReadString(KryptonLabel50.Text, "Date", "-?-")

        ' Priority text decides the PriorityColor index, 0 for the "not entered" word up to 5 for
        ' the highest.
        If KryptonLabel53.Text = "Priorita: Nezadáno" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel53.Text = "Priorita: Žádná" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel53.Text = "Priorita: Nízká" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel53.Text = "Priorita: Normální" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel53.Text = "Priorita: Vysoká" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel53.Text = "Priorita: Nejvyšší" Then
            KryptonGroup12.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel50.Text, "Date", "-?-")
            ' Same date rule as the other cards: red Color1 for today, no red for future dates,
            ' red Color2 for past dates.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup12.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup12.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup12.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup12.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup12.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup12.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' Fallback when CDate throws on the stored date text.
            KryptonGroup12.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup12.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

    ''' <summary>
    ''' Fourth card: the name comes from KryptonLabel62, is shown in KryptonLabel70, and
    ''' KryptonGroup14 is coloured. KryptonGroup13 is the group reset by the save handler, not one
    ''' of the cards.
    ''' </summary>
    Private Sub UpRefresh4()
        KryptonLabel70.Text = KryptonLabel62.Text
        KryptonLabel69.Text = iniRemind.ReadString(KryptonLabel62.Text, "Label", "-?-")
        KryptonLabel67.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel62.Text, "Priority", "-?-")
        KryptonLabel66.Text = "Stav: " + iniRemind.ReadString(KryptonLabel62.Text, "State", "-?-")
        KryptonLabel65.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel62.Text, "Create", "-?-")
        KryptonLabel68.Text = "Datum: " + iniRemind.ReadString(KryptonLabel62.Text, "Date", "-?-")

        ' KryptonLabel67 holds the prefixed priority text that is compared here. Unmatched text
        ' keeps the previous background.
        If KryptonLabel67.Text = "Priorita: Nezadáno" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel67.Text = "Priorita: Žádná" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel67.Text = "Priorita: Nízká" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel67.Text = "Priorita: Normální" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel67.Text = "Priorita: Vysoká" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel67.Text = "Priorita: Nejvyšší" Then
            KryptonGroup14.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel62.Text, "Date", "-?-")
            ' Compares the parsed stored date with tbEditDate's today date, not with the date
            ' typed into the picker.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup14.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup14.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup14.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup14.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup14.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup14.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' Unconvertible or missing dates clear any red from the border.
            KryptonGroup14.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup14.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

    ''' <summary>
    ''' Fifth card: the name comes from KryptonLabel71, is shown in KryptonLabel78, and
    ''' KryptonGroup15 is coloured.
    ''' </summary>
    Private Sub UpRefresh5()
        KryptonLabel78.Text = KryptonLabel71.Text
        KryptonLabel77.Text = iniRemind.ReadString(KryptonLabel71.Text, "Label", "-?-")
        KryptonLabel75.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel71.Text, "Priority", "-?-")
        KryptonLabel74.Text = "Stav: " + iniRemind.ReadString(KryptonLabel71.Text, "State", "-?-")
        KryptonLabel73.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel71.Text, "Create", "-?-")
        KryptonLabel76.Text = "Datum: " + iniRemind.ReadString(KryptonLabel71.Text, "Date", "-?-")

        ' Same six-way priority mapping onto PriorityColor indices 0 to 5.
        If KryptonLabel75.Text = "Priorita: Nezadáno" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel75.Text = "Priorita: Žádná" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel75.Text = "Priorita: Nízká" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel75.Text = "Priorita: Normální" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel75.Text = "Priorita: Vysoká" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel75.Text = "Priorita: Nejvyšší" Then
            KryptonGroup15.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel71.Text, "Date", "-?-")
            ' Due today gives red Color1; later dates and earlier dates take the branches below.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup15.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup15.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup15.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup15.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup15.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup15.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' Fallback border when the Date key is missing or not a valid date.
            KryptonGroup15.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup15.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

    ''' <summary>
    ''' Sixth card: the name comes from KryptonLabel79, is shown in KryptonLabel85, and
    ''' KryptonGroup16 is coloured. It is otherwise identical to UpRefresh1, so a change to the card
    ''' logic has to be repeated in all six routines.
    ''' </summary>
    Private Sub UpRefresh6()
        KryptonLabel85.Text = KryptonLabel79.Text
        KryptonLabel84.Text = iniRemind.ReadString(KryptonLabel79.Text, "Label", "-?-")
        KryptonLabel82.Text = "Priorita: " + iniRemind.ReadString(KryptonLabel79.Text, "Priority", "-?-")
        KryptonLabel81.Text = "Stav: " + iniRemind.ReadString(KryptonLabel79.Text, "State", "-?-")
        KryptonLabel80.Text = "Vytvořeno: " + iniRemind.ReadString(KryptonLabel79.Text, "Create", "-?-")
        KryptonLabel83.Text = "Datum: " + iniRemind.ReadString(KryptonLabel79.Text, "Date", "-?-")

        ' Priority word to PriorityColor index for KryptonGroup16's background. Any other text
        ' leaves it unchanged.
        If KryptonLabel82.Text = "Priorita: Nezadáno" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(0)
        ElseIf KryptonLabel82.Text = "Priorita: Žádná" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(1)
        ElseIf KryptonLabel82.Text = "Priorita: Nízká" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(2)
        ElseIf KryptonLabel82.Text = "Priorita: Normální" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(3)
        ElseIf KryptonLabel82.Text = "Priorita: Vysoká" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(4)
        ElseIf KryptonLabel82.Text = "Priorita: Nejvyšší" Then
            KryptonGroup16.StateCommon.Back.Color1 = PriorityColor(5)
        End If

        ' Datum upomínky
        Try
            Dim reminderDate As String = iniRemind.ReadString(KryptonLabel79.Text, "Date", "-?-")
            ' Date comparison against tbEditDate's today date sets which border colour, if any, is
            ' red.
            If CDate(reminderDate) = tbEditDate.CalendarTodayDate Then
                KryptonGroup16.StateCommon.Border.Color1 = System.Drawing.Color.Red
                KryptonGroup16.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) > tbEditDate.CalendarTodayDate Then
                KryptonGroup16.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
                KryptonGroup16.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            ElseIf CDate(reminderDate) < tbEditDate.CalendarTodayDate Then
                KryptonGroup16.StateCommon.Border.Color2 = System.Drawing.Color.Red
                KryptonGroup16.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
            End If
        Catch ex As Exception
            ' Both border colours go light when the stored date cannot be converted.
            KryptonGroup16.StateCommon.Border.Color2 = Color.FromArgb(188, 207, 231)
            KryptonGroup16.StateCommon.Border.Color1 = Color.FromArgb(188, 207, 231)
        End Try

    End Sub

End Class
