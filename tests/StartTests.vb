Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartShowsTheTabsCountsTheStartAndWaitsOutTheDelay()
        RunningApp.Reset()
        Dim firstStart As String
        Using app As New RunningApp(waitUntilEnabled:=False)
            Dim pages = app.Ui(Function() app.Form.XtraTabControl2.TabPages.Select(Function(p) p.PageVisible).ToArray())
            Assert.Equal({True, True, True, True, True, False}, pages)
            Assert.Equal(0, app.Ui(Function() app.Form.XtraTabControl2.SelectedTabPageIndex))
            Assert.False(app.Ui(Function() app.Form.Enabled))
            Assert.Equal("1", app.Ui(Function() app.Form.lblStatSumStart.Text))
            Assert.Equal("-?-", app.Ui(Function() app.Form.lblStatLastStart.Text))
            RunningApp.WaitFor(Function() app.Ui(Function() app.Form.Enabled), 60)
            Assert.Equal("100", app.Ui(Function() app.Form.ProgressBar1.Text))
            firstStart = New Gold_RemindBoard.workIni.IniReader(IO.Path.Combine(RunningApp.Folder, "set.ini")).ReadString("Stat", "StLast", "")
        End Using
        Using app As New RunningApp(waitUntilEnabled:=False)
            Assert.Equal("2", app.Ui(Function() app.Form.lblStatSumStart.Text))
            Assert.Equal(firstStart, app.Ui(Function() app.Form.lblStatLastStart.Text))
        End Using
    End Sub
End Class
