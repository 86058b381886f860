' Builds and runs the main window: on load it restores window placement, opacity and options from
' the ini settings, counts program starts, and fills a sorted reminder list from the sections of
' iniRemind. Switching tab pages rebuilds that list or the status counts; ReminderBoardCreator
' then shows seven board slots starting at zobrazenoOd, using TempListBox1 as a date-sorted index.
' On Shown, the program checks that its folder can be written, checks the stored activation key
' and reads the command line. On closing, the normal window position and size are saved for the
' next load.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Media
Imports Gold_RemindBoard.workIni
Imports System.Collections.Generic
Imports System.Net.Mail
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

   ''' <summary>
   ''' The handler reads neither sender nor e, which lets Form1_Load call it directly with Nothing
   ''' for both.
   ''' </summary>
   Private Sub XtraTabControl2_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl2.SelectedPageChanged
        ' Index 2 lists every reminder section name and resets the input fields to today, an empty
        ' text and "Nezadáno".
        If XtraTabControl2.SelectedTabPageIndex = 2 Then 'stránka Vytvoření upomínky
            lbReminder.Items.Clear()
            For i = 0 To iniRemind.GetSectionNames.Count - 1
                lbReminder.Items.Add(iniRemind.GetSectionNames.Item(i))
            Next
            tbEditDate.Value = Today
            KryptonTextBox1.Text = ""
            KryptonComboBox1.Text = "Nezadáno"
            KryptonComboBox2.Text = "Nezadáno"
        ElseIf XtraTabControl2.SelectedTabPageIndex = 1 Then 'stránka ReminderBoard
            TempListBox1.Items.Clear()
            ' dt(0) and dt(1) hold the zero-padded month and day of the reminder being read.
            Dim dt() As String = New String(1) {}
            Dim day As Date
            For i = 0 To iniRemind.GetSectionNames.Count - 1
                If iniRemind.GetSectionNames.Count = 0 Then
                    ReminderBoardCreator()
                    Exit Sub
                End If
                Try
                    ' If the Date value is missing or cannot be parsed, the catch leaves day at
                    ' the Date default, which is 1 January of year 1. Such reminders sort first on
                    ' the board.
                    day = CDate(iniRemind.ReadString(iniRemind.GetSectionNames.Item(i), "Date", Nothing))
                Catch ex As Exception
                    day = Nothing
                End Try
                If day.Month < 10 Then
                    dt(0) = "0" & day.Month
                Else
                    dt(0) = day.Month
                End If
                If day.Day < 10 Then
                    dt(1) = "0" & day.Day
                Else
                    dt(1) = day.Day
                End If
                ' The date is written as four-digit year, two-digit month and two-digit day, then a
                ' hyphen and the section name. For example, month 3 and day 5 become 03 and 05, so
                ' text order follows date order. ReminderBoardCreator cuts the first 9 characters
                ' to get the name back.
                TempListBox1.Items.Add(Format(day.Year, "0000") & dt(0) & dt(1) & "-" & iniRemind.GetSectionNames.Item(i))
            Next
            ' The board is drawn only after every section has been added, because it reads slots
            ' by index from TempListBox1.
            ReminderBoardCreator()
        ElseIf XtraTabControl2.SelectedTabPageIndex = 0 Then 'stránka Stav
            ' The status counts are cleared here because sestavení only adds to stat(1) to
            ' stat(3).
            stat(1) = 0
            stat(2) = 0
            stat(3) = 0
            sestavení()
        ElseIf XtraTabControl2.SelectedTabPageIndex = 5 Then
            ' Page 5 rebuilds TempListBox1 the same way as page 1 but does not redraw the board.
            TempListBox1.Items.Clear()
            Dim dt() As String = New String(1) {}
            Dim day As Date
            For i = 0 To iniRemind.GetSectionNames.Count - 1
                If iniRemind.GetSectionNames.Count = 0 Then
                    Exit Sub
                End If
                Try
                    day = CDate(iniRemind.ReadString(iniRemind.GetSectionNames.Item(i), "Date", Nothing))
                Catch ex As Exception
                    day = Nothing
                End Try
                If day.Month < 10 Then
                    dt(0) = "0" & day.Month
                Else
                    dt(0) = day.Month
                End If
                If day.Day < 10 Then
                    dt(1) = "0" & day.Day
                Else
                    dt(1) = day.Day
                End If
                TempListBox1.Items.Add(day.Year & dt(0) & dt(1) & "-" & iniRemind.GetSectionNames.Item(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills up to seven board slots from TempListBox1, starting at position zobrazenoOd. Each Try
    ''' shows a slot when its item exists; an index past the end throws, and the catch hides that
    ''' slot. Remove(0, 9) drops the eight date digits and the hyphen, leaving the section name.
    ''' </summary>
    Sub ReminderBoardCreator()
        Try
            KryptonLabel42.Text = CStr(TempListBox1.Items.Item(zobrazenoOd)).Remove(0, 9)
            KryptonGroup10.Visible = True
        Catch ex As Exception
            KryptonGroup10.Visible = False
        End Try
        Try
            KryptonLabel43.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 1)).Remove(0, 9)
            KryptonGroup11.Visible = True
        Catch ex As Exception
            KryptonGroup11.Visible = False
        End Try
        Try
            KryptonLabel50.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 2)).Remove(0, 9)
            KryptonGroup12.Visible = True
        Catch ex As Exception
            KryptonGroup12.Visible = False
        End Try
        Try
            KryptonLabel62.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 3)).Remove(0, 9)
            KryptonGroup14.Visible = True
        Catch ex As Exception
            KryptonGroup14.Visible = False
        End Try
        Try
            KryptonLabel71.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 4)).Remove(0, 9)
            KryptonGroup15.Visible = True
        Catch ex As Exception
            KryptonGroup15.Visible = False
        End Try
        Try
            KryptonLabel79.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 5)).Remove(0, 9)
            KryptonGroup16.Visible = True
        Catch ex As Exception
            KryptonGroup16.Visible = False
        End Try
        Try
            KryptonLabel86.Text = CStr(TempListBox1.Items.Item(zobrazenoOd + 6)).Remove(0, 9)
            KryptonGroup17.Visible = True
        Catch ex As Exception
            KryptonGroup17.Visible = False
        End Try
        UpRefresh1()
        UpRefresh2()
        UpRefresh3()
        UpRefresh4()
        UpRefresh5()
        UpRefresh6()
        UpRefresh7()

        Me.Refresh()
        ' Button 20 appears only when earlier reminders are scrolled off the top of the board.
        If zobrazenoOd > 0 Then
            KryptonButton20.Visible = True
        ElseIf zobrazenoOd = 0 Then
            KryptonButton20.Visible = False
        End If
        ' Button 19 appears while items remain below the seven shown slots. For example, with 10
        ' items and zobrazenoOd = 0, 10 − 0 = 10 > 7, so it is visible; with zobrazenoOd = 3, 7 is
        ' not greater than 7, so it is hidden.
        If TempListBox1.Items.Count - zobrazenoOd > 7 Then
            KryptonButton19.Visible = True
        Else
            KryptonButton19.Visible = False
        End If

        ' The create-reminder panel takes the first empty slot. Its Y position steps by 85 from
        ' 59, so the third slot is at 59 + 2 × 85 = 229. When all seven slots are filled, the
        ' panel is hidden.
        If Not KryptonGroup10.Visible Then
            panVytvořUpomínku.Location = New Point(301, 59)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup11.Visible Then
            panVytvořUpomínku.Location = New Point(301, 144)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup12.Visible Then
            panVytvořUpomínku.Location = New Point(301, 229)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup14.Visible Then
            panVytvořUpomínku.Location = New Point(301, 314)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup15.Visible Then
            panVytvořUpomínku.Location = New Point(301, 399)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup16.Visible Then
            panVytvořUpomínku.Location = New Point(301, 484)
            panVytvořUpomínku.Visible = True
        ElseIf Not KryptonGroup17.Visible Then
            panVytvořUpomínku.Location = New Point(301, 569)
            panVytvořUpomínku.Visible = True
        Else
            panVytvořUpomínku.Visible = False
        End If
        KryptonLabel35.Values.ExtraText = CStr(Today)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'umístění formu
        Me.Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))
        ' Only the top-left corner is checked against the working area size, so a window that is
        ' partly off-screen but starts inside it is kept where it is.
        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then
            KryptonMessageBox.Show("Pravděpodobně došlo k chybnému umístění okna. Jeho pozice byla resetována", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Location = New Point(0, 0)
        End If

        'velikost formu
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))
        'průhlednost formu
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100
        ' Opacity is stored as a percentage, so a stored 80 gives Opacity 0.8 and a spin value of
        ' 80.
        numOpacity.Value = ini.ReadInteger("General", "Opac", 100)

        ' These flags are stored as the strings "True" or "False" and converted with CBool, so any
        ' other stored text throws during load.
        chbOnTop.Checked = CBool(ini.ReadString("General", "OnTop", "False"))
        chbInTask.Checked = CBool(ini.ReadString("General", "OnTask", "True"))
        chbHideToSysTray.Checked = CBool(ini.ReadString("General", "HideToSysTray", "False"))
        KryptonComboBox3.SelectedIndex = ini.ReadInteger("General", "StartTab", 0)
        KryptonTrackBar1.Value = ini.ReadInteger("GeneralGG", "Opac", 100)
        KryptonCheckBox1.Checked = CBool(ini.ReadString("GeneralGG", "OnTop", "False"))
        KryptonCheckBox3.Checked = CBool(ini.ReadString("GeneralGG", "OnTask", "False"))

        'vytvoření barev
        PriorityColor(0) = Color.FromArgb(244, 244, 244)
        PriorityColor(1) = Color.FromArgb(215, 243, 255)
        PriorityColor(2) = Color.FromArgb(191, 236, 255)
        PriorityColor(3) = Color.FromArgb(165, 229, 255)
        PriorityColor(4) = Color.FromArgb(139, 222, 255)
        PriorityColor(5) = Color.FromArgb(113, 214, 255)

        'statistiky
        Dim stSum As Integer = ini.ReadInteger("Stat", "StSum", 0)
        ' The start counter is read, increased and written back at once, so the count includes the
        ' current start.
        stSum += 1
        ini.Write("Stat", "StSum", stSum)
        lblStatSumStart.Text = CStr(stSum)
        ' The previous last-start time must be read before the next line overwrites it with the
        ' current time.
        lblStatLastStart.Text = ini.ReadString("Stat", "StLast", "-?-")
        ini.Write("Stat", "StLast", CStr(Date.Now))
        lblStatSumReminds.Text = CStr(iniRemind.GetSectionNames.Count)

        ' The list and status counts are built first. Setting the start tab afterwards raises the
        ' handler again only if the index actually changes.
        XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        XtraTabControl2.SelectedTabPageIndex = ini.ReadInteger("General", "StartTab", 0)
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' A folder named after the current month is created and then deleted to test whether
            ' the program folder can be written. If it cannot, pages 1 to 3 and the input groups
            ' are disabled.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & CStr(Now.Month))
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & CStr(Now.Month), Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            If KryptonMessageBox.Show("Chyba 53/001- Přístup odepřen" & vbNewLine & "Chcete otevřít webovou stránku s řešením chyby?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                Try
                    Process.Start("http://remindboard.example/Errors.html")
                Catch ex2 As Exception
                End Try
            End If
            XtraTabControl2.TabPages(1).PageEnabled = False
            XtraTabControl2.TabPages(2).PageEnabled = False
            XtraTabControl2.TabPages(3).PageEnabled = False
            KryptonGroup5.Enabled = False
            PanActZadávání.Enabled = False
        End Try

        Try
            ' Any failure to create the per-user folder is ignored.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception
        End Try
        bgwActDateDown.RunWorkerAsync()
        lblPcVerze.Text = pcverze
        ' If no key is stored, the text of tbActOverKlic is used as the key.
        Dim actclic As String = ini.ReadString("Activate", "Key", tbActOverKlic.Text)
        Try
            actclic = actclic.Replace("-", "")
            ' After the hyphens are removed, the first two digits are used as a divisor for the
            ' rest of the key. The quotient is padded with leading zeros to 12 characters, and
            ' characters 8 to 11 are compared with oznaceniprogramu or "9999". For example, a
            ' 10-character quotient gets "00" in front.
            actclic = CStr(Int(actclic.Remove(0, 2)) / Int(actclic.Substring(0, 2)))
            If actclic.Length = 11 Then
                actclic = "0" & actclic
            ElseIf actclic.Length = 10 Then
                actclic = "00" & actclic
            ElseIf actclic.Length = 9 Then
                actclic = "000" & actclic
            End If
            actclic = actclic.Substring(8, 4)
            If actclic = oznaceniprogramu Or actclic = "9999" Then
                aktivováno = True
                lblStavAktivace.Text = "Program je aktivován. Omezení jsou deaktivována."
                btnAktivovat.Visible = False
                ProgressBar1.Visible = False
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
            Else
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
                ' aktivaceČekala makes sure the form is disabled and timNeaktivováno started only
                ' once, both for a wrong key and for a key that cannot be parsed.
                If aktivaceČekala = False Then
                    timNeaktivováno.Enabled = True
                    Me.Enabled = False
                    aktivaceČekala = True
                End If
            End If
        Catch ex As Exception
            panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
            Me.Refresh()
            If aktivaceČekala = False Then
                timNeaktivováno.Enabled = True
                Me.Enabled = False
                aktivaceČekala = True
            End If
        End Try
        'zpracování příkazové řádky
        Dim argName As String = ""
        'spusteni programu z explorer.exe "kliknuti na RemindFILE"
        Dim value As String = ""
        ' If several arguments match, each one overwrites value, so the last match goes to
        ' CommandInputArg.
        For Each s As String In My.Application.CommandLineArgs
            If s.ToLower.StartsWith(argName) Then
                value = s.Remove(0, argName.Length)
            End If
        Next
        CommandInputArg = value
        ' After the load has filled the settings controls, the settings state is shown as
        ' unchanged and the save button is hidden.
        KryptonLabel24.Text = "Stav nastavení: Žádné změny"
        panSetZměny.StateCommon.Back.Color1 = PriorityColor(0)
        btnSetSave.Visible = False
        Me.Refresh()
        zápisJumplistu()
    End Sub

    ''' <summary>
    ''' Counts reminders dated before today, today and after today into stat(1), stat(2) and
    ''' stat(3), then shows the counts in three labels. The caller must clear the counts first.
    ''' </summary>
    Sub sestavení()
        Dim day As Date
        Dim dt() As String = New String(1) {}
        For i = 0 To iniRemind.GetSectionNames.Count - 1
            If iniRemind.GetSectionNames.Count = 0 Then
                Exit Sub
            End If
            Try
                day = CDate(iniRemind.ReadString(iniRemind.GetSectionNames.Item(i), "Date", Nothing))
            Catch ex As Exception
                day = Nothing
            End Try
            ' An unset or unreadable date (Nothing) is left out of all three counts.
            If day = Nothing Then

            ElseIf day < Today Then
                stat(1) += 1
            ElseIf day = Today Then
                stat(2) += 1
            ElseIf day > Today Then
                stat(3) += 1
            End If
            If day.Month < 10 Then
                dt(0) = "0" & day.Month
            Else
                dt(0) = day.Month
            End If
            If day.Day < 10 Then
                dt(1) = "0" & day.Day
            Else
                dt(1) = day.Day
            End If
        Next
        KryptonLabel100.Text = CStr(stat(1))
        KryptonLabel101.Text = CStr(stat(2))
        KryptonLabel102.Text = CStr(stat(3))
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Placement is saved only for a normal window. A window filling the working area,
        ' maximized, minimized, or exactly half the working-area width returns early, so the last
        ' normal placement stays stored.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then
            Exit Sub
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Exit Sub
        End If
        If Me.WindowState = FormWindowState.Minimized Then
            Exit Sub
        End If
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then
            Exit Sub
        End If
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub
End Class
