''' <summary>One test for each job the program does, through Form1 as the program shows it.</summary>
Public Class JobTests
    Inherits Ui

    Private Const Refusal As String = "Tuto funkci nelze použít, protože máte neaktivovaný program."

    <Fact>
    Public Sub StartShowsFiveTabsUnactivatedAndLocked()
        ' With unlocked False, Start returns after 300 ms of pumping, so these asserts see the
        ' form while it is still locked.
        Dim form = Start(unlocked:=False)
        Assert.Equal(5, form.XtraTabControl2.TabCount)
        Assert.StartsWith("Program ještě nebyl aktivován", form.lblStavAktivace.Text)
        Assert.Equal(Color.FromArgb(255, 128, 255), form.panAktiv.StateCommon.Back.Color1)
        Assert.False(form.Enabled)
        ' The lock lifts by itself within 30 seconds, and the progress bar then reads 100.
        Assert.True(WaitFor(Function() form.Enabled, 30))
        Assert.Equal("100", form.ProgressBar1.Text)
    End Sub

    <Fact>
    Public Sub EachStartIsCountedAndShown()
        ' The Ui constructor deleted Settings.ini, so this first start creates it and records its
        ' time under Stat/StLast; the value is read back before the second start can overwrite it.
        Start(unlocked:=False).Dispose()
        Dim firstStart As String = Ini("Settings.ini").ReadString("Stat", "StLast", "")
        ' Stat/Zpr is changed between the starts, so the label must take its count from the file
        ' at load; Vyp is never written, so it shows its default of 0.
        Ini("Settings.ini").Write("Stat", "Zpr", 3)
        Dim form = Start(unlocked:=False)
        ' The count is 2, one for each start, and the last-start label shows the first start's
        ' time rather than the current one.
        Assert.Equal("2", form.lblStatSumStart.Text)
        Assert.Equal(firstStart, form.lblStatLastStart.Text)
        Assert.Equal("Zobrazit zprávu: 3", form.lblZpr.Text)
        Assert.Equal("Vypnout počítač: 0", form.lblVyp.Text)
    End Sub

    <Fact>
    Public Sub UnwritableFolderDisablesTabsAndRunsOn()
        ' A folder of the probe's name that is already there is not the probe's to delete.
        Dim probe As String = IO.Path.Combine(Folder, CStr(Now.Month))
        ' The program uses a folder named after the current month as its probe. A folder already
        ' there, holding a file, must survive the probe and raise no message.
        IO.Directory.CreateDirectory(probe)
        IO.File.WriteAllText(IO.Path.Combine(probe, "mine.txt"), "")
        Start(unlocked:=False).Dispose()
        Assert.Empty(Messages)
        Assert.True(IO.File.Exists(IO.Path.Combine(probe, "mine.txt")))
        IO.Directory.Delete(probe, True)
        IO.File.Delete(IO.Path.Combine(Folder, "Settings.ini"))

        ' A file now takes the probe's name, and Settings.ini becomes a directory, so writing the
        ' settings fails.
        IO.File.WriteAllText(probe, "")
        ' A folder in the settings file's place: a file that can't be written, even by root.
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Settings.ini"))
        Dim form = Start(unlocked:=False)
        Assert.Contains(Messages, Function(m) m.StartsWith("Chyba 53/001- Přístup odepřen"))
        ' Only the first and the last of the five tabs stay enabled; tabs 1 to 3 are disabled.
        Assert.Equal({True, False, False, False, True}, Enumerable.Range(0, 5).Select(Function(i) form.XtraTabControl2.TabPages(i).PageEnabled).ToArray())
        ' With no readable settings, the start count is 1, the last start shows "-?-" and the
        ' shutdown counter shows 0.
        Assert.Equal({"1", "-?-", "Vypnout počítač: 0"}, {form.lblStatSumStart.Text, form.lblStatLastStart.Text, form.lblVyp.Text})
    End Sub

    <Fact>
    Public Sub UpdateCheckShowsNewerVersionOrFailure()
        ' StartUpdateCheck waits for the background download to end. The constructor removed
        ' dwn.txt, so the label shows the failure text.
        Dim form = StartUpdateCheck()
        Assert.True(WaitFor(Function() form.lblWebVerze.Text = "Nepodařilo se zjistit, zkuste to prosím později", 5))
        ' The label is awaited with no further input, so the file is read again after the failure.
        ' The trailing vbCrLf must not reach the label.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "dwn.txt"), "5.1" & vbCrLf)
        Assert.True(WaitFor(Function() form.lblWebVerze.Text = "5.1", 5))
        ' 5.1 is newer than the program's 5.0, so the download button shows; the equal case is in
        ' RuleTests.
        Assert.True(form.btnStáhnouNovouVerzi.Visible)
        Assert.Equal("5.0", form.lblPcVerze.Text)
    End Sub

    <Fact>
    Public Sub TimePlanRunsItsActionOnce()
        Dim form = Start()
        ' The time is three seconds ahead, and the message text goes into tbUpřesnění1, which Plan
        ' fills only while it is enabled.
        Plan(form, form.btnAkceZpráva, form.rbTime, Now.AddSeconds(3).ToString("HH:mm:ss"), "Čas na přestávku")
        ' Dropped text is no file: the details keep their text.
        Raise(form.tbUpřesnění1, GetType(Control), "OnDragDrop", New DragEventArgs(New DataObject("Text", "ukázka"), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal("Čas na přestávku", form.tbUpřesnění1.Text)
        Click(form.btnStartPlánu)
        ' While the plan runs, the action buttons and condition radios are disabled, and the stop
        ' button carries the running label.
        Assert.False(form.btnAkceWeb.Enabled)
        Assert.False(form.rbDateAndTime.Enabled)
        Assert.Equal("Zastavit plán", form.btnKonecPlánu.Text)
        ' The status text is taken once and must change within 3 seconds, which shows the clock
        ' ticks while the plan waits.
        Dim clock As String = form.lblStav.Text
        Assert.True(WaitFor(Function() form.lblStav.Text <> clock, 3))
        ' The button text returns to "Zadat nový plán" once the action has run.
        Assert.True(WaitFor(Function() form.btnKonecPlánu.Text = "Zadat nový plán", 10))
        ' Another 2.5 seconds of ticks must add no second box, so the action fires exactly once
        ' and Stat/Zpr counts it once.
        Pump(2500)
        Assert.Equal({"Čas na přestávku"}, Messages)
        Assert.Equal(1, Ini("Settings.ini").ReadInteger("Stat", "Zpr", 0))
    End Sub

    <Fact>
    Public Sub ShutdownGoesToTheShutdownCommand()
        Dim form = Start()
        ' The Ui constructor points GTO_COMMAND_LOG at commands.log, and the test looks for the
        ' shutdown command line in that file.
        Plan(form, form.btnAkceVypnout, form.rbTime, Now.AddSeconds(2).ToString("HH:mm:ss"))
        Click(form.btnStartPlánu)
        Assert.True(WaitFor(Function() LoggedCommands().Contains("shutdown -s -t 00"), 10))
        ' Stat/Vyp counts the shutdown actions.
        Assert.Equal(1, Ini("Settings.ini").ReadInteger("Stat", "Vyp", 0))
    End Sub

    <Fact>
    Public Sub GatedActionsAndCountdownAreRefused()
        Dim form = Start()
        ' The program runs unlocked but not activated. The gated action shows the refusal with a
        ' Yes/No question, Answer stays No, and the choice falls back to btnAkceVypnout.
        Click(form.btnAkceProgram)
        Assert.Equal({Refusal & vbCrLf & "Chctete se dozvědět, jak zdarma program aktivovat?"}, Messages)
        Assert.True(form.btnAkceVypnout.Checked)
        Assert.False(form.btnAkceProgram.Checked)
        ' The countdown condition is gated the same way: a second box appears and rbTime becomes
        ' checked again.
        Click(form.rbCountdown)
        Assert.Equal(2, Messages.Count)
        Assert.True(form.rbTime.Checked)
        Assert.False(form.rbCountdown.Checked)
    End Sub

    <Fact>
    Public Sub SavePresetWritesItsSection()
        Dim form = Start()
        Plan(form, form.btnAkceWeb, form.rbTime, "23:59:59", "http://example.cz/")
        Type(form.tbUložit, "Večerní zprávy")
        ' KryptonButton4 saves the plan under the name in tbUložit. The section stores the action
        ' button's name, the condition radio as a boolean keyed by its name, and each field under
        ' its text box's name.
        Click(form.KryptonButton4)
        Dim tasks = Ini("Tasks.ini")
        Assert.Equal("btnAkceWeb", tasks.ReadString("Večerní zprávy", "Action", ""))
        Assert.True(tasks.ReadBoolean("Večerní zprávy", "rbTime", False))
        Assert.Equal("23:59:59", tasks.ReadString("Večerní zprávy", "tbČasČas", ""))
        Assert.Equal("http://example.cz/", tasks.ReadString("Večerní zprávy", "tbUpřesnění1", ""))
        ' The new name reaches both the saved-task list and the jump-list picker. Saving does not
        ' start the plan, so the start button stays enabled.
        Assert.Contains("Večerní zprávy", form.lbUloženéÚlohy.Items.Cast(Of String))
        Assert.Contains("Večerní zprávy", form.lbJumpList.Items.Cast(Of String))
        Assert.True(form.btnStartPlánu.Enabled)
    End Sub

    <Fact>
    Public Sub ChoosingAPresetFillsTheForm()
        ' SavePreset writes the same keys directly before Start, so the form reads them when it
        ' loads.
        SavePreset("Ráno", "Action", "btnAkceZpráva", "rbTime", True, "tbČasČas", "06:30:00", "tbUpřesnění1", "Vstávat")
        Dim form = Start()
        ' Choosing the item fills the form; Pump(50) lets the selection events run first.
        form.lbUloženéÚlohy.SelectedItem = "Ráno"
        Pump(50)
        Assert.True(form.btnAkceZpráva.Checked)
        Assert.True(form.rbTime.Checked)
        Assert.Equal("06:30:00", form.tbČasČas.Text)
        Assert.Equal("Vstávat", form.tbUpřesnění1.Text)
        Assert.True(form.tbUpřesnění1.Enabled)
    End Sub

    <Fact>
    Public Sub CommandLineLoadsThePresetAndStartsItOnlyAfterTheLock()
        ' The program takes its last argument as the preset's name: in the tests, the runner's.
        Dim time As String = Now.AddSeconds(25).ToString("HH:mm:ss")
        ' The preset is named after the runner's last argument, so the program loads it on its own
        ' at start.
        SavePreset(Environment.GetCommandLineArgs().Last(), "Action", "btnAkceVypnout", "rbTime", True, "tbČasČas", time)
        Dim form = Start(unlocked:=False)
        ' The preset is loaded onto the Task tab while the form is still locked.
        Assert.Same(form.TabTask, form.XtraTabControl2.SelectedTabPage)
        Assert.True(form.btnAkceVypnout.Checked AndAlso form.rbTime.Checked)
        Assert.Equal(time, form.tbČasČas.Text)
        Assert.True(WaitFor(Function() form.Enabled, 30))
        ' After the lock lifts, the start button is still enabled. The preset was loaded but not
        ' started, and only the click below starts it.
        Assert.True(form.btnStartPlánu.Enabled, "the plan started behind the lock")
        Click(form.btnStartPlánu)
        Assert.True(WaitFor(Function() LoggedCommands().Contains("shutdown -s -t 00"), 30))
    End Sub

    <Fact>
    Public Sub WrongKeyIsRefused()
        ' A wrong key with a valid mail is refused on the label, and nothing is stored under
        ' LastReg/Key.
        Dim form = Start()
        form.XtraTabControl2.SelectedTabPage = form.TabActivation
        Type(form.tbActOverMail, "novak@example.cz")
        Type(form.tbActOverKlic, "1234567890123456")
        Click(form.btnOverKlic)
        Assert.Equal("Chybný aktivační klíč", form.lblActOverKlice.Text)
        Assert.Equal("", Ini("Settings.ini").ReadString("LastReg", "Key", ""))
    End Sub

    <Fact>
    Public Sub ListedKeyShowsItsProgramAndVersion()
        ' The Using block writes the key file where the program reads it and deletes it on
        ' leaving, even if an assert fails.
        Using KeyFile.Holding(EasyStartKey)
            Dim form = Start()
            form.XtraTabControl2.SelectedTabPage = form.TabActivation
            Pump(50)
            ' The Activation tab lists each line of the key file.
            Assert.Equal({EasyStartKey}, form.KryptonListBox1.Items.Cast(Of String))
            form.KryptonListBox1.SelectedIndex = 0
            ' Selecting the line shows the product and version it belongs to. Because that is
            ' another product's key, the status stays unactivated.
            Assert.Equal("Gold! EasyStart 1.2", form.lblAktivovanýProgram.Text)
            Assert.StartsWith("Program ještě nebyl aktivován", form.lblStavAktivace.Text)
        End Using
    End Sub

    ''' <summary>A key line of another product (EasyStart 1.2): listed, never this program's key.</summary>
    Friend Const EasyStartKey As String = "1012-3456-7819-1230"

    <Fact>
    Public Sub SettingsAreAppliedSavedAndRestored()
        Dim form = Start()
        form.XtraTabControl2.SelectedTabPage = form.TabSettings
        ' The on-top setting applies at once, before saving, and the status label reports unsaved
        ' changes.
        Click(form.chbOnTop)
        Assert.True(form.TopMost)
        Assert.Equal("Stav nastavení: Neuložené změny", form.KryptonLabel24.Text)
        ' The opacity box is a percentage: 80 gives Opacity 0.8, compared to two decimal places.
        form.numOpacity.Value = 80
        Assert.Equal(0.8, form.Opacity, 2)
        Click(form.chbHideToSysTray)
        ' Saving updates the status label. The next start reads every value back and reports no
        ' changes.
        Click(form.btnSetSave)
        Assert.Equal("Stav nastavení: Změny uloženy", form.KryptonLabel24.Text)
        form.Dispose()

        form = Start()
        Assert.Equal(80, form.numOpacity.Value)
        Assert.Equal(0.8, form.Opacity, 2)
        Assert.True(form.chbOnTop.Checked AndAlso form.TopMost)
        Assert.True(form.chbHideToSysTray.Checked)
        Assert.Equal("Stav nastavení: Žádné změny", form.KryptonLabel24.Text)
        ' With hide-to-tray on, minimising hides the window and shows the notify icon; clicking
        ' the icon restores it in the Normal state.
        form.WindowState = FormWindowState.Minimized
        Assert.True(WaitFor(Function() Not form.Visible OrElse form.WindowState = FormWindowState.Minimized, 5))
        ' Minimising moves the focus away, which raises Deactivate, where the window manager does so.
        If form.Visible Then Raise(form, GetType(Form), "OnDeactivate")
        Assert.False(form.Visible)
        Assert.True(form.niNotify.Visible)
        Raise(form.niNotify, GetType(NotifyIcon), "OnClick")
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
    End Sub

    <Fact>
    Public Sub JumpListGetsTheSlotsAndTheActivationLink()
        SavePreset("Ráno", "Action", "btnAkceVypnout")
        Dim form = Start()
        ' The last two thumbnail-toolbar buttons are start and stop, checked by their tooltips.
        Dim taskbarButtons = Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.ThumbnailToolbars.Buttons
        Assert.Equal({"Spustit plánovanou úlohu", "Zastavit plánovanou úlohu"}, taskbarButtons.Skip(taskbarButtons.Count - 2).Select(Function(b) b.Tooltip))
        form.XtraTabControl2.SelectedTabPage = form.TabSettings
        form.lbJumpList.SelectedItem = "Ráno"
        ' KryptonButton5 puts the selected preset into the slot numbered by numJumpList. The
        ' preview shows empty slots as "-".
        form.numJumpList.Value = 2
        Click(form.KryptonButton5)
        Assert.Contains(vbNewLine & "2: Ráno", form.lblNáhledJumplistu.Text)
        Assert.Contains(vbNewLine & "1: -", form.lblNáhledJumplistu.Text)
        ' Saving builds the jump list and prints it to standard output, which is captured here.
        Dim taskbar As New IO.StringWriter
        Dim output = Console.Out
        Console.SetOut(taskbar)
        Try
            Click(form.btnSetSave)
        Finally
            Console.SetOut(output)
        End Try
        Dim program As String = GetType(Gold_TimeOff.Form1).Assembly.Location
        ' Each filled slot gives its name, the program's path and the quoted name as the argument,
        ' and the activation task passes "actme". The final newline leaves an empty last element.
        Assert.Equal({"[Připojené akce]", "Ráno" & vbTab & program & vbTab & """Ráno""", "[Úkoly]", "Aktivovat program" & vbTab & program & vbTab & "actme", ""},
                     taskbar.ToString().Split({Environment.NewLine}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub ClosingSavesTheWindowAndKeepsARunningPlanOnNo()
        Dim form = Start()
        ' Closing writes the window's position to General (LocX here), and the next start puts the
        ' window back there.
        form.Location = New Point(30, 40)
        form.Close()
        Assert.Equal(30, Ini("Settings.ini").ReadInteger("General", "LocX", 0))
        form = Start()
        Assert.Equal(New Point(30, 40), form.Location)
        ' A plan far in the future is still running when the window closes, so the close asks
        ' first; Answer No keeps the form open and undisposed.
        Plan(form, form.btnAkceVypnout, form.rbTime, "23:59:59")
        Click(form.btnStartPlánu)
        form.Close()
        Assert.Contains(Messages, Function(m) m.StartsWith("Uzavřením tohoto okna dojde k zastavení plánu."))
        Assert.True(form.Visible)
        Assert.False(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ActivateButtonOpensTheActivationTab()
        Dim form = Start()
        ' btnAktivovat on the Home tab switches to the Activation tab.
        form.XtraTabControl2.SelectedTabPage = form.TabHome
        Click(form.btnAktivovat)
        Assert.Same(form.TabActivation, form.XtraTabControl2.SelectedTabPage)
    End Sub
End Class

''' <summary>The activation key file where the program reads it, removed again afterwards.</summary>
Friend Class KeyFile
    Implements IDisposable
    ''' <summary>
    ''' Path.Combine adds no second separator when the first part already ends with one.
    ''' </summary>
    Friend Shared ReadOnly Path As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.System) & IO.Path.DirectorySeparatorChar, "myGold.act")

    Public Shared Function Holding(ParamArray lines As String()) As KeyFile
        ' WriteAllLines creates or overwrites the file, one line per argument. Every KeyFile
        ' deletes the same shared Path on Dispose.
        IO.File.WriteAllLines(Path, lines)
        Return New KeyFile
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Path)
    End Sub
End Class
