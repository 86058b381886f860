Imports Xunit

Public Class OnlineTests
    ''' <summary>Starts the stand-in update and licence server on the port the program's downloads go through.</summary>
    Private Shared Function StartServer(Optional folder As String = Nothing) As Process
        ' The paths are put in quotes so that a folder with spaces reaches the server as one
        ' argument, and its standard output is redirected so that the next line can read it.
        Dim server = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(RunningApp.Folder, "UpdateServer.exe") & """ " & RunningApp.ProxyPort & If(folder Is Nothing, "", " """ & folder & """")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The server prints its first line only after listener.Start, so waiting for that line
        ' keeps the program's first request from arriving before anything listens.
        server.StandardOutput.ReadLine()
        Return server
    End Function

    ''' <summary>Waits until the update check, retried by its timer, shows the expected version text.</summary>
    Private Shared Function UpdateCheck(server As Process, expected As String) As (Label As String, Color As Color, Download As Boolean)
        RunningApp.Reset()
        Try
            Using app As New RunningApp(waitUntilEnabled:=False)
                Dim f = app.Form
                ' The label is polled until it reads the expected text, with a limit of 30 passed
                ' to WaitFor, because the result only arrives once the timed retry of the check
                ' has finished.
                RunningApp.WaitFor(Function() app.Ui(Function() f.lblWebVerze.Text = expected), 30)
                ' Label, panel colour and button visibility are read in one pass, after the wait,
                ' so they all belong to the same finished check.
                Return (app.Ui(Function() f.lblWebVerze.Text), app.Ui(Function() f.panAktual.StateCommon.Back.Color1), app.Ui(Function() f.btnStáhnouNovouVerzi.Visible))
            End Using
        Finally
            ' The server is killed in Finally so that a failed wait doesn't leave the port taken
            ' for the next test; with Nothing no server was started.
            If server IsNot Nothing Then server.Kill()
        End Try
    End Function

    <Fact>
    Public Sub UpdateCheckShowsANewerVersionAndItsDownloadButton()
        ' With the default folder the newest version is a different one, 1.2, and the check paints
        ' panAktual pink and shows the download button.
        Dim result = UpdateCheck(StartServer(), "1.2")
        Assert.Equal("1.2", result.Label)
        Assert.Equal(Color.FromArgb(255, 128, 255), result.Color)
        Assert.True(result.Download)
    End Sub

    <Fact>
    Public Sub UpdateCheckOfTheSameVersionOrWithNoServer()
        ' The server is given the folder "same", so its request path aktual/vergrb.txt resolves to
        ' the file written here, which holds 1.1, the version that the check reports as current,
        ' in the saved blue and with no download button.
        Dim folder = IO.Path.Combine(RunningApp.Folder, "same", "aktual")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "vergrb.txt"), "1.1")
        Dim result = UpdateCheck(StartServer(IO.Path.GetDirectoryName(folder)), "1.1")
        Assert.Equal(("1.1", Color.FromArgb(191, 210, 234), False), result)
        ' With no server the check fails, and both the label text and a lighter pink show it.
        result = UpdateCheck(Nothing, "Nepodařilo se zjistit, zkuste to prosím později")
        Assert.Equal(("Nepodařilo se zjistit, zkuste to prosím později", Color.FromArgb(255, 192, 255), False), result)
    End Sub

    <Fact>
    Public Sub OnlineActivationRefusedByTheServerAsksForManualActivation()
        RunningApp.Reset()
        Dim server = StartServer()
        Try
            Using app As New RunningApp()
                Dim f = app.Form
                app.Click(f.btnAktivovat)
                app.Settle()
                Assert.Equal("Nepodařilo se stáhnout aktivační klíč. Na kartě o programu proveďte manuální aktivaci.", app.Ui(Function() f.lblStavAktivace.Text))
                Assert.False(app.Ui(Function() f.ProgressBar1.Visible))
                ' After the refusal no key has been written to set.ini, so ReadString falls back
                ' to the Nothing default.
                Assert.Null(New Gold_RemindBoard.workIni.IniReader(IO.Path.Combine(RunningApp.Folder, "set.ini")).ReadString("Activate", "Key", Nothing))
            End Using
        Finally
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ManualActivationAnswersAWrongKeyUnreadableInputAndTheEndKey()
        RunningApp.Reset()
        Using app As New RunningApp()
            Dim f = app.Form
            app.Ui(Sub()
                       f.XtraTabControl2.SelectedTabPageIndex = 4
                       f.tbActOverMail.Text = "jan.novak@example.cz"
                       ' A key of the right length that the program still rejects, which turns
                       ' PanActZadávání pink.
                       f.tbActOverKlic.Text = "1234567890123456"
                   End Sub)
            app.Click(f.btnOverKlic)
            app.Settle()
            Assert.Equal("Chybný aktivační klíč", app.Ui(Function() f.lblActOverKlice.Text))
            Assert.Equal(Color.FromArgb(255, 128, 255), app.Ui(Function() f.PanActZadávání.StateCommon.Back.Color1))

            ' A mail value without a valid form is rejected before any key check, in a message box
            ' whose text AnswerOk returns.
            app.Ui(Sub() f.tbActOverMail.Text = "jan")
            app.Click(f.btnOverKlic)
            Assert.Equal("Chyba ve vstupních datech. Překontrolujte je.", RunningApp.AnswerOk())

            ' The End key on the check button resets manual activation, and the label then reads
            ' as ready for a new key.
            app.Raise(f.btnOverKlic, "OnKeyDown", New KeyEventArgs(Keys.End))
            app.Settle()
            Assert.Equal("Program je připraven přijmout nový aktivační klíč", app.Ui(Function() f.lblActOverKlice.Text))
        End Using
    End Sub

    <Fact>
    Public Sub LinksStartTheirPagesAndMailSaysWhenNoMailProgramIsRegistered()
        RunningApp.Reset()
        Using app As New RunningApp()
            Dim f = app.Form
            app.Click(f.KryptonButton37)
            app.Ui(Sub() f.XtraTabControl2.SelectedTabPageIndex = 4)
            app.Click(f.KryptonButton1)
            app.Click(f.KryptonButton3)
            app.Settle()
            ' The three link buttons open their pages without any message box; OpenBox gives null
            ' when none is open.
            Assert.Null(RunningApp.OpenBox())
            app.Click(f.KryptonButton2)
            ' mailto: fails on this machine, where no mail program is registered, and the program
            ' reports it in a message box.
            Assert.Equal("Nelze spustit asociovaný program pro příkaz ""mailto:""", RunningApp.AnswerOk())
        End Using
    End Sub

    <Fact>
    Public Sub JumpListIsWrittenWithTheTasksTheFavouriteNoteAndTheWebLink()
        RunningApp.Reset()
        Dim note = IO.Path.Combine(RunningApp.Folder, "poznamka.txt")
        IO.File.WriteAllText(note, "")
        Dim ini As New Gold_RemindBoard.workIni.IniReader(IO.Path.Combine(RunningApp.Folder, "set.ini"))
        ini.Write("JumpList", "Item1Name", "Nákupy")
        ini.Write("JumpList", "Item1Path", note)
        Dim output As New IO.StringWriter()
        Dim standard = Console.Out
        ' Standard output is captured because the taskbar stub's Refresh writes the jump list
        ' there; Finally restores it for later tests.
        Console.SetOut(output)
        Try
            ' Starting and closing the program is enough, since the jump list is written while it
            ' starts.
            Using app As New RunningApp(waitUntilEnabled:=False)
            End Using
        Finally
            Console.SetOut(standard)
        End Try
        Dim lines = output.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Contains("[Nejoblíbenější poznámka]", lines)
        ' The stub writes each link as "Title | Path Arguments", so the favourite note's path ends
        ' the line in quotes, as its argument.
        Assert.Contains(lines, Function(l) l.StartsWith("Nákupy | ") AndAlso l.EndsWith("""" & note & """"))
        Assert.Contains("[Úkoly]", lines)
        ' The activation task is a link whose argument is actme.
        Assert.Contains(lines, Function(l) l.StartsWith("Aktivovat program | ") AndAlso l.EndsWith(" actme"))
        Assert.Contains(lines, Function(l) l.StartsWith("Zálohování poznámek | "))
        Assert.Contains(lines, Function(l) l.StartsWith("Manažer poznámek | "))
        Assert.Contains("[Online]", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Navštívit web programu | http://files.example"))
    End Sub
End Class
