Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartShowsTheTabsCountsTheStartAndWaitsOutTheDelay()
        RunningApp.Reset()
        Dim firstStart As String
        ' Not waiting lets the test see the window during its disabled delay.
        Using app As New RunningApp(waitUntilEnabled:=False)
            Dim pages = app.Ui(Function() app.Form.XtraTabControl2.TabPages.Select(Function(p) p.PageVisible).ToArray())
            ' Five tab pages are visible and the sixth is hidden.
            Assert.Equal({True, True, True, True, True, False}, pages)
            Assert.Equal(0, app.Ui(Function() app.Form.XtraTabControl2.SelectedTabPageIndex))
            Assert.False(app.Ui(Function() app.Form.Enabled))
            ' After Reset this is the first counted start, and with no earlier start recorded, the
            ' last-start label shows its placeholder.
            Assert.Equal("1", app.Ui(Function() app.Form.lblStatSumStart.Text))
            Assert.Equal("-?-", app.Ui(Function() app.Form.lblStatLastStart.Text))
            RunningApp.WaitFor(Function() app.Ui(Function() app.Form.Enabled), 60)
            ' The progress bar's text has reached 100 once the delay is over.
            Assert.Equal("100", app.Ui(Function() app.Form.ProgressBar1.Text))
            ' The StLast value written by this start is what the second start must show as its
            ' last start.
            firstStart = New Gold_RemindBoard.workIni.IniReader(IO.Path.Combine(RunningApp.Folder, "set.ini")).ReadString("Stat", "StLast", "")
        End Using
        ' There is no Reset between the starts, so the count read from set.ini goes up to 2.
        Using app As New RunningApp(waitUntilEnabled:=False)
            Assert.Equal("2", app.Ui(Function() app.Form.lblStatSumStart.Text))
            Assert.Equal(firstStart, app.Ui(Function() app.Form.lblStatLastStart.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AFolderThatCannotBeWrittenShowsTheErrorAndDisablesTheReminderPages()
        RunningApp.Reset()
        ' A folder in place of set.ini refuses the writes of the start; a file named like the
        ' folder that the start creates makes its test of the program's folder fail.
        Dim settings = IO.Path.Combine(RunningApp.Folder, "set.ini")
        ' CStr(Now.Month) has no padding, so in March the file is named "3".
        Dim monthFile = IO.Path.Combine(RunningApp.Folder, CStr(Now.Month))
        IO.Directory.CreateDirectory(settings)
        IO.File.WriteAllText(monthFile, "")
        Try
            Dim message(0) As String
            ' The error box is answered with its "Ne" button.
            Using app As New RunningApp(waitUntilEnabled:=False, loadMessage:=message, loadAnswer:="Ne")
                Assert.StartsWith("Chyba 53/001- Přístup odepřen", message(0))
                Dim f = app.Form
                ' Only the first of the four reminder-related pages stays enabled.
                Assert.Equal({True, False, False, False}, app.Ui(Function() f.XtraTabControl2.TabPages.Take(4).Select(Function(p) p.PageEnabled).ToArray()))
                app.Ui(Sub() f.XtraTabControl2.SelectedIndex = 1) ' as a click on its header
                Assert.Equal(0, app.Ui(Function() f.XtraTabControl2.SelectedTabPageIndex))
            End Using
        Finally
            ' Reset deletes only files, and File.Delete cannot remove a folder named set.ini, so
            ' the folder must go here even when an assert fails.
            IO.Directory.Delete(settings)
            IO.File.Delete(monthFile)
        End Try
    End Sub
End Class
