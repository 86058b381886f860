Imports Gold_RemindBoard.workIni
Imports Microsoft.Win32
Imports Xunit

Public Class SettingsTests
    ''' <summary>
    ''' set.ini lies in the same folder that RunningApp.Reset clears, so each test begins with no
    ''' saved settings.
    ''' </summary>
    Private Shared ReadOnly SettingsIni As String = IO.Path.Combine(RunningApp.Folder, "set.ini")
    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    ''' <summary>
    ''' Text that KryptonLabel24 shows on tab page 3 once any setting differs from what was last
    ''' saved.
    ''' </summary>
    Private Const Unsaved As String = "Stav nastavení: Neuložené změny"

    <Fact>
    Public Sub SettingsAreMarkedUnsavedSavedToSetIniAndAppliedAtTheNextStart()
        RunningApp.Reset()
        Dim place As Point
        Using app As New RunningApp()
            Dim f = app.Form
            ' Tab page 3 holds the settings controls, their status label and btnSetSave.
            app.Ui(Sub() f.XtraTabControl2.SelectedTabPageIndex = 3)
            Assert.Equal("Stav nastavení: Žádné změny", app.Ui(Function() f.KryptonLabel24.Text))
            ' A click on the "always on top" check boxes reaches them: nothing of their group lies over them.
            For Each box In {f.chbOnTop, f.KryptonCheckBox1}
                ' GetChildAtPoint works in the parent's coordinates, so the probe is the box's
                ' centre: a 100x20 box at (10,40) is probed at (60,50) and must return the box
                ' itself.
                Assert.Same(box, app.Ui(Function() box.Parent.GetChildAtPoint(box.Location + New Size(box.Width \ 2, box.Height \ 2))))
            Next
            ' Taken before any change, so the test can check that neither changing the settings
            ' nor the restart moves the window.
            place = app.Ui(Function() f.Location)
            ' A single change is enough to switch the label to the unsaved text and show the save
            ' button.
            app.Ui(Sub() f.chbOnTop.Checked = True)
            Assert.Equal(Unsaved, app.Ui(Function() f.KryptonLabel24.Text))
            Assert.True(app.Ui(Function() f.btnSetSave.Visible))
            ' These values are the ones that the set.ini checks and the second start expect:
            ' opacity 80, index 3 and track bar 50.
            app.Ui(Sub()
                       f.numOpacity.Value = 80
                       f.chbInTask.Checked = False
                       f.chbHideToSysTray.Checked = True
                       f.KryptonComboBox3.SelectedIndex = 3
                       f.KryptonTrackBar1.Value = 50
                       f.KryptonCheckBox1.Checked = True
                       f.KryptonCheckBox3.Checked = True
                   End Sub)
            Assert.Equal(place, app.Ui(Function() f.Location))
            ' Click posts the click without waiting, and Settle then drains the UI thread so the
            ' label shows the result of the save.
            app.Click(f.btnSetSave)
            app.Settle()
            Assert.Equal("Stav nastavení: Změny uloženy", app.Ui(Function() f.KryptonLabel24.Text))
            Assert.False(app.Ui(Function() f.btnSetSave.Visible))
        End Using
        ' Read only after Dispose has closed the window, so any writes made on closing are in the
        ' file too.
        Dim ini As New IniReader(SettingsIni)
        ' The General section takes numOpacity, chbOnTop, chbInTask (False), chbHideToSysTray and
        ' the index of KryptonComboBox3 as StartTab.
        Assert.Equal({"80", "True", "False", "True", "3"}, {"Opac", "OnTop", "OnTask", "HideToSysTray", "StartTab"}.Select(Function(k) ini.ReadString("General", k, "")))
        ' GeneralGG keeps a second set: KryptonTrackBar1 as Opac, KryptonCheckBox1 as OnTop and
        ' KryptonCheckBox3 as OnTask.
        Assert.Equal({"50", "True", "True"}, {"Opac", "OnTop", "OnTask"}.Select(Function(k) ini.ReadString("GeneralGG", k, "")))

        ' Not waiting for the delay shows that the saved values are already applied while the
        ' window is still disabled.
        Using app As New RunningApp(waitUntilEnabled:=False)
            Dim f = app.Form
            ' Opac 80 becomes 0.8 on the form, compared to two decimals.
            Assert.Equal(0.8, app.Ui(Function() f.Opacity), 2)
            Assert.True(app.Ui(Function() f.TopMost))
            Assert.False(app.Ui(Function() f.ShowInTaskbar))
            Assert.Equal(place, app.Ui(Function() f.Location))
            Assert.Equal(3, app.Ui(Function() f.XtraTabControl2.SelectedTabPageIndex))
            Assert.Equal(50, app.Ui(Function() f.KryptonTrackBar1.Value))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingKeepsTheWindowsPlaceForTheNextStart()
        RunningApp.Reset()
        Dim size As Size
        Using app As New RunningApp()
            ' Only the window is moved and no save button is clicked, so the LocX, LocY, SizX and
            ' SizY values below can only come from closing.
            app.Ui(Sub() app.Form.Location = New Point(40, 30))
            size = app.Ui(Function() app.Form.Size)
        End Using
        Dim ini As New IniReader(SettingsIni)
        Assert.Equal({40, 30}, {ini.ReadInteger("General", "LocX", 0), ini.ReadInteger("General", "LocY", 0)})
        Assert.Equal({size.Width, size.Height}, {ini.ReadInteger("General", "SizX", 0), ini.ReadInteger("General", "SizY", 0)})

        Using app As New RunningApp(waitUntilEnabled:=False)
            Assert.Equal(New Point(40, 30), app.Ui(Function() app.Form.Location))
        End Using
    End Sub

    <Fact>
    Public Sub APositionOffTheScreenIsResetWithAMessage()
        RunningApp.Reset()
        Dim ini As New IniReader(SettingsIni)
        ' A position far to the left of the screen; the start moves the window to (0,0) and
        ' reports this in a box that the constructor answers.
        ini.Write("General", "LocX", -2000)
        ini.Write("General", "LocY", 50)
        ' A one-element array, whose element 0 the RunningApp constructor fills with the text of
        ' the box that appears while the program loads.
        Dim message(0) As String
        Using app As New RunningApp(waitUntilEnabled:=False, loadMessage:=message)
            Assert.Equal(New Point(0, 0), app.Ui(Function() app.Form.Location))
        End Using
        Assert.Equal("Pravděpodobně došlo k chybnému umístění okna. Jeho pozice byla resetována", message(0))
    End Sub

    <Fact>
    Public Sub AutostartIsAddedAndRemovedUnderTheRunKeyOrAsksForAnAdministrator()
        RunningApp.Reset()
        ' False makes a missing key no error, so the first click meets a missing Run key.
        Registry.LocalMachine.DeleteSubKeyTree(RunKey, False)
        Registry.LocalMachine.DeleteSubKeyTree(RunKey & "-", False)
        Using app As New RunningApp()
            Dim f = app.Form
            app.Ui(Sub() f.XtraTabControl2.SelectedTabPageIndex = 3)
            app.Click(f.KryptonButton25)
            ' With no Run key, the add button answers with a message box and writes nothing.
            Assert.Equal("Pokuste se program spustit jako správce a akci opakujte", RunningApp.AnswerOk())

            ' An empty Run key is enough for the same click to succeed.
            Registry.LocalMachine.CreateSubKey(RunKey).Dispose()
            app.Click(f.KryptonButton25)
            Assert.Equal("Program přidán", RunningApp.AnswerOk())
            Using key = Registry.LocalMachine.OpenSubKey(RunKey)
                ' Backslashes in the stored path are turned to slashes, so it matches a Folder
                ' built with forward slashes.
                Assert.Equal(IO.Path.Combine(RunningApp.Folder, "Gold! RemindBoard GG.exe"), CStr(key.GetValue("Gold! RemindBoard")).Replace("\", "/"))
            End Using

            app.Click(f.KryptonButton26)
            Assert.Equal("Program odebrán", RunningApp.AnswerOk())
            Using key = Registry.LocalMachine.OpenSubKey(RunKey)
                Assert.Null(key.GetValue("Gold! RemindBoard"))
            End Using
        End Using
        Registry.LocalMachine.DeleteSubKeyTree(RunKey & "-", False)
    End Sub

    <Fact>
    Public Sub AddOnStartsFromTheProgramsFolderOrSaysItCannot()
        RunningApp.Reset()
        Dim addOn = IO.Path.Combine(RunningApp.Folder, "Gold! RemindBoard GG.exe")
        Using app As New RunningApp()
            ' With the add-on present, the start from KryptonButton24 must open no box; the sleep
            ' gives a failure box time to appear.
            app.Click(app.Form.KryptonButton24)
            app.Settle()
            Threading.Thread.Sleep(1500)
            Assert.Null(RunningApp.OpenBox())
            app.Ui(Sub() app.Form.XtraTabControl2.SelectedTabPageIndex = 3)
            ' With the exe moved away, the start from KryptonButton70 fails; Finally moves it back
            ' even when the assert fails, so later tests find it.
            IO.File.Move(addOn, addOn & ".off")
            Try
                app.Click(app.Form.KryptonButton70)
                Assert.Equal("Problém se spuštěním rozšíření", RunningApp.AnswerOk())
            Finally
                IO.File.Move(addOn & ".off", addOn)
            End Try
        End Using
    End Sub
End Class
