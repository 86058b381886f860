Option Strict Off

Imports System.ComponentModel
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports ComponentFactory.Krypton.Toolkit
#Region "WindowsAPICodePack"
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell
#End Region

Partial Public Class Form1
    Inherits KryptonForm



#Region "Aktivace"

    ''' <summary>
    ''' Checks a typed activation key against the text in tbActOverMail. On success it stores the
    ''' key and reruns Form1_Shown. The panel colour reports the result: blue when settled, light
    ''' pink when the key is refused and a stronger pink when the key is wrong.
    ''' </summary>
    Private Sub btnOverKlic_Click(sender As Object, e As EventArgs) Handles btnOverKlic.Click

        ' An already activated program skips every check and leaves the stored key untouched.
        If aktivováno = True Then
            lblActOverKlice.Text = "Program je již aktivován"
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
            Refresh()

        Else
            Dim s As Integer

            ' PriorityColor(0) marks the panel while the check runs, and Refresh paints it before
            ' the work starts.
            PanActZadávání.StateCommon.Back.Color1 = PriorityColor(0)
            Me.Refresh()
            Try
                Dim správné As Boolean = True

                Dim klicjakdymelmit As String = ""
                Dim rozpad As String = ""

                ' The text is uppercased and written back to the box, so lowercase input maps the
                ' same as uppercase.
                tbActOverMail.Text = tbActOverMail.Text.ToUpper
                ' Builds an eight-digit string from the first eight characters, with two letters
                ' per digit and any other character giving 4. Input shorter than eight characters
                ' makes Substring throw, which ends in the Catch with the input-error message.
                ' Characters after the eighth are ignored.
                For s = 0 To 7
                    If tbActOverMail.Text.Substring(s, 1) = "A" Or tbActOverMail.Text.Substring(s, 1) = "Z" Then
                        klicjakdymelmit = klicjakdymelmit & 0
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "B" Or tbActOverMail.Text.Substring(s, 1) = "O" Then
                        klicjakdymelmit = klicjakdymelmit & 7
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "C" Or tbActOverMail.Text.Substring(s, 1) = "N" Then
                        klicjakdymelmit = klicjakdymelmit & 6
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "D" Or tbActOverMail.Text.Substring(s, 1) = "P" Then
                        klicjakdymelmit = klicjakdymelmit & 8
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "E" Or tbActOverMail.Text.Substring(s, 1) = "Q" Then
                        klicjakdymelmit = klicjakdymelmit & 1
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "F" Or tbActOverMail.Text.Substring(s, 1) = "R" Then
                        klicjakdymelmit = klicjakdymelmit & 4
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "G" Or tbActOverMail.Text.Substring(s, 1) = "S" Then
                        klicjakdymelmit = klicjakdymelmit & 1
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "H" Or tbActOverMail.Text.Substring(s, 1) = "T" Then
                        klicjakdymelmit = klicjakdymelmit & 2
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "I" Or tbActOverMail.Text.Substring(s, 1) = "U" Then
                        klicjakdymelmit = klicjakdymelmit & 3
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "J" Or tbActOverMail.Text.Substring(s, 1) = "V" Then
                        klicjakdymelmit = klicjakdymelmit & 5
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "K" Or tbActOverMail.Text.Substring(s, 1) = "W" Then
                        klicjakdymelmit = klicjakdymelmit & 7
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "L" Or tbActOverMail.Text.Substring(s, 1) = "X" Then
                        klicjakdymelmit = klicjakdymelmit & 9
                    ElseIf tbActOverMail.Text.Substring(s, 1) = "M" Or tbActOverMail.Text.Substring(s, 1) = "Y" Then
                        klicjakdymelmit = klicjakdymelmit & 5
                    Else
                        klicjakdymelmit = klicjakdymelmit & 4
                    End If
                Next
                ' Dashes are only separators. The first two digits of what remains are the divisor
                ' and the rest is the dividend, so for 14 digits starting with 25 the other 12 are
                ' divided by 25.
                rozpad = tbActOverKlic.Text.Replace("-", "")
                ' With Option Strict Off the text is converted to numbers, and the Double quotient
                ' is turned back into text. A quotient with a fraction or a zero divisor gives
                ' text that is not a plain 12-digit number, so it fails the checks below or throws
                ' into the Catch.
                rozpad = Int(rozpad.Remove(0, 2)) / Int(rozpad.Substring(0, 2))

                ' Leading zeros lost in the division are restored so the quotient has 12
                ' characters: 123456789 becomes 000123456789. A quotient under nine digits stays
                ' short, and Remove(8, 4) then throws into the Catch.
                If rozpad.Length = 11 Then
                    rozpad = "0" & rozpad
                ElseIf rozpad.Length = 10 Then
                    rozpad = "00" & rozpad
                ElseIf rozpad.Length = 9 Then
                    rozpad = "000" & rozpad
                End If

                ' The padded 12 characters are kept. The first eight must equal the digits built
                ' from tbActOverMail, and the last four identify the program.
                Dim pocatecniklic As String = rozpad
                rozpad = rozpad.Remove(8, 4)
                If rozpad = klicjakdymelmit Then
                    ' The last four digits must equal oznaceniprogramu or be 9999, which this
                    ' check accepts for any program. The empty Then branch lets a match continue.
                    If oznaceniprogramu = pocatecniklic.Substring(8, 4) Or pocatecniklic.Substring(8, 4) = "9999" Then
                    Else
                        lblActOverKlice.Text = "Klíč není určen pro tento program nebo verzi"
                        PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)

                        Refresh()
                        Exit Sub
                    End If
                    ' A key that equals the one already saved in the settings file is refused
                    ' instead of being stored again.
                    If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                        lblActOverKlice.Text = "Tento klíč je již vložen"
                        PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                        Refresh()
                        Exit Sub
                    End If
                    správné = True
                    lblActOverKlice.Text = "Aktivační klíč uložen"
                    lblActOverKlice.Visible = True
                Else
                    správné = False
                    lblActOverKlice.Text = "Chybný aktivační klíč"
                    lblActOverKlice.Visible = True
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                    Refresh()
                End If

                ' Only a key that passed reaches this write. It is stored as typed, dashes
                ' included, which is the form the duplicate check above compares against.
                If správné = True Then
                    ini.Write("Activate", "Key", tbActOverKlic.Text)
                    ' Any error from navigating nwebbrowser is swallowed, so it cannot undo the
                    ' saved key.
                    Try
                        nwebbrowser.Url = New Uri("http://www.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://files.example/aktivace/71117-.txt")
                    Catch ex As Exception

                    End Try

                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Refresh()
                    ' Rerunning the Shown handler makes the form read the newly stored key.
                    Form1_Shown(Nothing, Nothing)
                Else
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                    Refresh()

                End If
            Catch ex As Exception
                ' Every parsing failure above ends here, so the user sees only a generic
                ' input-error message.
                KryptonMessageBox.Show("Chyba ve vstupních datech. Překontrolujte je.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End Try
        End If

    End Sub
    Private Sub timActZapisovaniAktivace_Tick(sender As Object, e As EventArgs) Handles timActZapisovaniAktivace.Tick


    End Sub

#End Region

    ''' <summary>
    ''' Opens the home page with the system's default handler and silently ignores a failure.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Try
            System.Diagnostics.Process.Start("http://home.example/")
        Catch ex As Exception

        End Try

    End Sub

#Region "KontrolaAktualizaci"

    ''' <summary>
    ''' Runs on a background worker. The file is downloaded as "dwn" and renamed only after the
    ''' download finishes, so dwn.txt, which timKontrolaAktualizace_Tick reads, never holds a
    ''' partial file.
    ''' </summary>
    Private Sub bgwActDateDown_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwActDateDown.DoWork
        Try
            ' The old dwn.txt is removed first because RenameFile fails when the target name
            ' exists. This also keeps a previous result from being read as current.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            ' The arguments mean no credentials, no progress UI, a 999999 ms connection timeout
            ' and overwriting of any leftover "dwn".
            My.Computer.Network.DownloadFile("http://files.example/aktual/vergrb.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 999999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
            End If
        Catch ex As Exception
            ' On any failure dwn.txt is deleted, so the timer shows the failure text instead of a
            ' stale version.
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch ex2 As Exception
            End Try

        End Try
    End Sub

    ''' <summary>
    ''' Reads the downloaded version file on each tick and updates the version label and the
    ''' new-version button. actPokusůZbývá limits the attempts: at 0 the timer stops, but that last
    ''' tick still reads the file.
    ''' </summary>
    Private Sub timKontrolaAktualizace_Tick(sender As Object, e As EventArgs) Handles timKontrolaAktualizace.Tick
        If actPokusůZbývá = 0 Then
            timKontrolaAktualizace.Enabled = False
        Else
            actPokusůZbývá = actPokusůZbývá - 1
        End If

        Dim soubor As String

        Try
            ' File number 1 is a shared handle, so it is closed both here and in the Catch. A
            ' handle left open would make the next FileOpen(1) fail.
            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
            soubor = LineInput(1)
            FileClose(1)

            ' A remote version greater than pcverze shows the download button and turns the panel
            ' and the first tab's image pink. The comparison follows the type of pcverze under
            ' Option Strict Off.
            If soubor > pcverze Then
                btnStáhnouNovouVerzi.Visible = True

                panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                XtraTabControl2.TabPages(0).Image = My.Resources.kopie_pink
                Refresh()
            Else
                btnStáhnouNovouVerzi.Visible = False
                panAktual.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Refresh()
            End If
        Catch ex As Exception
            ' A missing or unreadable dwn.txt, for example while the download is still running,
            ' shows the failure text. A later tick can still replace it.
            FileClose(1)
            btnStáhnouNovouVerzi.Visible = False
            panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Refresh()
            soubor = "Nepodařilo se zjistit, zkuste to prosím později"
        End Try
        lblWebVerze.Text = soubor

    End Sub

    Private Sub btnStáhnouNovouVerzi_Click(sender As Object, e As EventArgs) Handles btnStáhnouNovouVerzi.Click
        ' The new browser is added to components so it is disposed with the form. Navigating it to
        ' the installer address hands the download to the browser.
        Dim wb As New WebBrowser() : components.Add(wb) : wb.Url = New Uri("https://files.example/download/grb.exe")

    End Sub

#End Region


    ''' <summary>
    ''' ProgressBar1.Text serves as a counter and goes up by one per tick through implicit number
    ''' conversion. At 100 the timer stops and the form is enabled again. A conversion failure does
    ''' the same, so a bad value cannot keep the timer running.
    ''' </summary>
    Private Sub timNeaktivováno_Tick(sender As Object, e As EventArgs) Handles timNeaktivováno.Tick
        Try
            With ProgressBar1
                .Text = .Text + 1
            End With

            If ProgressBar1.Text = 100 Then
                timNeaktivováno.Enabled = False
                Me.Enabled = True

            End If
        Catch ex As Exception
            timNeaktivováno.Enabled = False
            Me.Enabled = True
        End Try

    End Sub



    ''' <summary>
    ''' Fetches the activation key over the network instead of from typed input. It downloads to
    ''' "temp", renames it to temp.txt, stores the first line as the key, deletes the file and
    ''' reruns Form1_Shown so the form reads the key.
    ''' </summary>
    Private Sub btnAktivovat_Click(sender As Object, e As EventArgs) Handles btnAktivovat.Click
        ProgressBar1.Text = 0
        ProgressBar1.Visible = True
        Refresh()




        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")

            ProgressBar1.Text = 10
            ProgressBar1.Visible = True
            Refresh()
            ' The file is downloaded under a name without an extension and renamed afterwards, so
            ' temp.txt appears only once the file is complete.
            My.Computer.Network.DownloadFile("http://files.example/aktivace/71117.txt", My.Application.Info.DirectoryPath & "\temp", Nothing, Nothing, False, 999999, True)

            ProgressBar1.Text = 70
            ProgressBar1.Visible = True
            Refresh()
            Try
                nwebbrowser.Url = New Uri("http://www.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://files.example/aktivace/71117.txt")

            Catch ex As Exception

            End Try

            ProgressBar1.Text = 40
            ProgressBar1.Visible = True
            Refresh()
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp") Then

                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\temp", "temp.txt")
            End If
            ProgressBar1.Text = 80
            ProgressBar1.Visible = True
            Refresh()

            ' A throwaway RichTextBox reads the file as plain text, and its first line becomes the
            ' key.
            Dim TEST2 As New RichTextBox
            TEST2.LoadFile(My.Application.Info.DirectoryPath & "\temp.txt", RichTextBoxStreamType.PlainText)

            ' The downloaded line is written as the key with no check in this method.
            ini.Write("Activate", "Key", TEST2.Lines(0))
            ProgressBar1.Text = 90
            ProgressBar1.Visible = True
            Refresh()

            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
            Catch ex As Exception

            End Try

            ProgressBar1.Text = 100
            Refresh()

            ProgressBar1.Visible = False
            Form1_Shown(Nothing, Nothing)
        Catch ex As Exception
            ' Any failure along the way removes temp.txt, hides the progress bar and points the
            ' user to manual activation.
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
            Catch ex2 As Exception
            End Try
            ProgressBar1.Visible = False
            Refresh()
            lblStavAktivace.Text = "Nepodařilo se stáhnout aktivační klíč. Na kartě o programu proveďte manuální aktivaci."

        End Try
        Refresh()
    End Sub

#Region "Jumplist"

    ''' <summary>
    ''' Builds the taskbar jump list into MYjumplist, which must already exist because
    ''' zápisJumplistu creates it. Each task link starts this same executable with an argument, and
    ''' Refresh at the end commits the list.
    ''' </summary>
    Private Sub WriteJumpList()
        Dim tasksCategory As New JumpListCustomCategory("Úkoly")

        ' The favourite-note category is added only when the stored path names an existing file
        ' and a name is set.
        If My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) And ini.ReadString("JumpList", "Item1Name", "") <> "" Then

            Dim favouriteLink As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Text)
            favouriteLink.Title = ini.ReadString("JumpList", "Item1Name", "")
            ' The quotes keep a path with spaces as a single command-line argument.
            favouriteLink.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"


            Dim favouriteCategory As New Microsoft.WindowsAPICodePack.Taskbar.JumpListCustomCategory("Nejoblíbenější poznámka")
            favouriteCategory.AddJumpListItems(favouriteLink)
            MYjumplist.AddCustomCategories(favouriteCategory)

        End If

        Dim Link1 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
        Link1.Title = "Aktivovat program"
        ' "actme", "backup" and "manager" are the arguments the program receives when it is
        ' started from these tasks.
        Link1.Arguments = "actme"

        tasksCategory.AddJumpListItems(Link1)

        Dim Link2 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
        Link2.Title = "Zálohování poznámek"
        Link2.Arguments = "backup"
        tasksCategory.AddJumpListItems(Link2)

        Dim Link3 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
        Link3.Title = "Manažer poznámek"
        Link3.Arguments = "manager"
        tasksCategory.AddJumpListItems(Link3)

        MYjumplist.AddCustomCategories(tasksCategory)

        Dim Onlinecategory As New Microsoft.WindowsAPICodePack.Taskbar.JumpListCustomCategory("Online")
        ' This link points at a web address instead of the executable, so the shell opens it in
        ' the browser.
        Onlinecategory.AddJumpListItems(New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink("http://files.example", "Navštívit web programu"))
        MYjumplist.AddCustomCategories(Onlinecategory)

        MYjumplist.Refresh()
    End Sub

    ''' <summary>
    ''' Creates a fresh jump list and clears the old user tasks before WriteJumpList adds
    ''' categories, so each call starts from an empty list. Any failure, such as on a system without
    ''' taskbar jump lists, disables timZápisJumplistu.
    ''' </summary>
    Public Sub zápisJumplistu()
        Try
            MYjumplist = JumpList.CreateJumpList()
            MYjumplist.ClearAllUserTasks()

            WriteJumpList()
        Catch ex As Exception
            timZápisJumplistu.Enabled = False
        End Try
    End Sub

    Private Sub timZápisJumplistu_Tick(sender As Object, e As EventArgs) Handles timZápisJumplistu.Tick
        timZápisJumplistu.Enabled = False
    End Sub

#End Region

#Region "NastaveníProgramu"
    Private Sub KryptonNumericUpDown1_ValueChanged(sender As Object, e As EventArgs)
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        btnSetSave.Visible = True
        Refresh()

    End Sub

    ''' <summary>
    ''' Saves the settings page. Checkbox states are written as True or False text, which niNotify
    ''' and Form1_Deactivate read back. The second trackbar and checkboxes go to their own GeneralGG
    ''' section. Saving turns the status panel back to blue and hides the button.
    ''' </summary>
    Private Sub btnSetSave_Click(sender As Object, e As EventArgs) Handles btnSetSave.Click

        ini.Write("General", "Opac", numOpacity.Value)
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbInTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)

        ini.Write("GeneralGG", "Opac", KryptonTrackBar1.Value)
        ini.Write("GeneralGG", "OnTop", KryptonCheckBox1.Checked)
        ini.Write("GeneralGG", "OnTask", KryptonCheckBox3.Checked)

        ini.Write("General", "StartTab", KryptonComboBox3.SelectedIndex)

        KryptonLabel24.Text = "Stav nastavení: Změny uloženy"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
        btnSetSave.Visible = False
        Refresh()

    End Sub


    ''' <summary>
    ''' Always-on-top takes effect at once, but the stored value changes only on save.
    ''' </summary>
    Private Sub chbOnTop_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTop.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()

        If chbOnTop.Checked = True Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' The taskbar setting also applies at once and is stored only on save.
    ''' </summary>
    Private Sub chbInTask_CheckedChanged(sender As Object, e As EventArgs) Handles chbInTask.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()

        If chbInTask.Checked = True Then
            ShowInTaskbar = True
        Else
            ShowInTaskbar = False
        End If
    End Sub

    Private Sub chbHideToSysTray_CheckedChanged(sender As Object, e As EventArgs) Handles chbHideToSysTray.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()

    End Sub

    ''' <summary>
    ''' Restores the form from the tray. The stored OnTask text converts implicitly to Boolean with
    ''' True as the default, so the taskbar button comes back only if it is enabled.
    ''' </summary>
    Private Sub niNotify_Click(sender As Object, e As EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Show()
        If ini.ReadString("General", "OnTask", "True") Then ShowInTaskbar = True
        WindowState = FormWindowState.Normal
    End Sub

    Private Sub niNotify_DoubleClick(sender As Object, e As EventArgs) Handles niNotify.DoubleClick
        niNotify.Visible = False
        Show()
        If ini.ReadString("General", "OnTask", "True") Then ShowInTaskbar = True
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Minimizing raises Deactivate. When HideToSysTray is True the form hides and only the tray
    ''' icon remains, which the niNotify click handlers undo. CBool expects the True or False text
    ''' that btnSetSave writes.
    ''' </summary>
    Private Sub Form1_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        If WindowState = FormWindowState.Minimized And CBool(ini.ReadString("General", "HideToSysTray", "False")) = True Then
            niNotify.Visible = True
            Hide()

            ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' The value 20 and the saved value are both ignored. For example, with 85 saved, choosing 85
    ''' does nothing, while choosing 60 marks unsaved changes and sets Opacity to 0.6.
    ''' </summary>
    Private Sub numOpacity_ValueChanged(sender As Object, e As EventArgs) Handles numOpacity.ValueChanged
        If Me.numOpacity.Value = 20 Then
        ElseIf ini.ReadString("General", "Opac", 100) = Me.numOpacity.Value Then
        Else
            panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
            btnSetSave.Visible = True
            Refresh()


            Me.Opacity = numOpacity.Value / 100
        End If
    End Sub

#End Region

End Class
