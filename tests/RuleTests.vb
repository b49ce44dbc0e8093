''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits Ui

    ''' <summary>
    ''' The box text for any plan that is refused at start.
    ''' </summary>
    Private Const NotStarted As String = "Plán nebyl spuštěn, protože některé ze vstupních informací jsou chybné nebo chybí"

    <Fact>
    Public Sub InvalidPlansAreRefusedAndLeaveTheInputsOpen()
        Dim form = Start()
        Dim past As Date = Now.AddMinutes(-5)
        ' Four plans are refused in turn: an impossible time, a date and time five minutes past, a
        ' message with empty text, and a web action with an empty target.
        Plan(form, form.btnAkceVypnout, form.rbTime, "99:99:99")
        Click(form.btnStartPlánu)
        Plan(form, form.btnAkceVypnout, form.rbDateAndTime, past.ToString("dd.MM.yyyy"), past.ToString("HH:mm:ss"))
        Click(form.btnStartPlánu)
        Plan(form, form.btnAkceZpráva, form.rbTime, "23:59:59", "")
        Click(form.btnStartPlánu)
        Plan(form, form.btnAkceWeb, form.rbTime, "23:59:59", "")
        Click(form.btnStartPlánu)
        Assert.Equal({NotStarted, NotStarted, NotStarted, NotStarted}, Messages)
        ' No refused plan locks the inputs or the start button.
        Assert.True(form.btnStartPlánu.Enabled AndAlso form.rbTime.Enabled)

        ' The last plan, a web action with no target, is refused for saving too, and Tasks.ini
        ' keeps no section.
        Type(form.tbUložit, "Neplatný")
        Click(form.KryptonButton4)
        Assert.Equal("Plán nebyl uložen, protože některé ze vstupních informací jsou chybné nebo chybí", Messages.Last())
        Assert.Empty(Ini("Tasks.ini").GetSectionNames())
    End Sub

    <Fact>
    Public Sub DateAndTimePlanFiresAtItsSecondAndStopUnlocks()
        Dim form = Start()
        Dim at As Date = Now.AddSeconds(3)
        Plan(form, form.btnAkceZpráva, form.rbDateAndTime, at.ToString("dd.MM.yyyy"), at.ToString("HH:mm:ss"), "Datum")
        Click(form.btnStartPlánu)
        ' Once started, the date fields no longer accept input.
        Assert.False(form.tbDatumDatum.Enabled AndAlso form.tbDatumČas.Enabled AndAlso Not form.tbDatumDatum.ReadOnly)
        Assert.True(WaitFor(Function() Messages.Contains("Datum"), 10))
        ' The action must not fire before its second: at 12:00:03.750, at with its milliseconds
        ' removed is 12:00:03.000.
        Assert.True(Now >= at.AddMilliseconds(-at.Millisecond))
        Assert.Equal("Zadat nový plán", form.btnKonecPlánu.Text)

        ' Stopping after the run re-enables the inputs, makes the date field writable and disables
        ' the stop button.
        Click(form.btnKonecPlánu)
        Assert.True(form.btnStartPlánu.Enabled)
        Assert.True(form.btnAkceWeb.Enabled AndAlso form.rbTime.Enabled AndAlso form.tbDatumDatum.Enabled)
        Assert.False(form.tbDatumDatum.ReadOnly OrElse form.btnKonecPlánu.Enabled)

        ' Asked to, the window is restored a minute before the date and time.
        at = Now.AddSeconds(62)
        ' At 62 seconds ahead, the restore falls due about 2 seconds after starting, within the
        ' 2-plus-5-second waits below.
        Plan(form, form.btnAkceZpráva, form.rbDateAndTime, at.ToString("dd.MM.yyyy"), at.ToString("HH:mm:ss"), "Datum")
        Click(form.chbObnovitOkno)
        Click(form.btnStartPlánu)
        form.WindowState = FormWindowState.Minimized
        Assert.True(WaitFor(Function() form.WindowState = FormWindowState.Minimized, 2))
        Assert.True(WaitFor(Function() form.WindowState = FormWindowState.Normal, 5), "the window stays minimised")
    End Sub

    <Fact>
    Public Sub FailingActionIsReportedOnceAndNotRetried()
        Dim form = Start()
        ' The web action gets a path that does not exist, so running it fails.
        Plan(form, form.btnAkceWeb, form.rbTime, Now.AddSeconds(2).ToString("HH:mm:ss"), "/neexistuje/žádný-program")
        Click(form.btnStartPlánu)
        Assert.True(WaitFor(Function() form.btnKonecPlánu.Text = "Zadat nový plán", 10))
        ' Three more seconds add no box, so the failure is reported once and not retried. Stat/Web
        ' still counts the attempt.
        Pump(3000)
        Assert.Single(Messages)
        Assert.StartsWith("Nastal problém s provedením akce:", Messages(0))
        Assert.Equal(1, Ini("Settings.ini").ReadInteger("Stat", "Web", 0))
    End Sub

    <Fact>
    Public Sub PresetNamesAreCheckedBeforeSaving()
        Dim form = Start()
        Plan(form, form.btnAkceVypnout, form.rbTime, "22:00:00")
        ' With no name, the save is refused before anything is written.
        Click(form.KryptonButton4)
        Assert.Equal({"Nezadali jste název úlohy"}, Messages)

        Type(form.tbUložit, "Noc")
        ' The first save of "Noc" succeeds. Saving again under the same name asks to overwrite,
        ' and the default No leaves the shutdown entry unchanged.
        Click(form.KryptonButton4)
        Plan(form, form.btnAkceRestart, form.rbTime, "23:00:00")
        Click(form.KryptonButton4)
        Assert.Equal("Úloha s tímto názvem již existuje. Chcete jí přepsat?", Messages.Last())
        Assert.Equal("btnAkceVypnout", Ini("Tasks.ini").ReadString("Noc", "Action", ""))
        Assert.Equal("22:00:00", Ini("Tasks.ini").ReadString("Noc", "tbČasČas", ""))

        ' With Yes the section is overwritten, and the name appears only once in the list.
        Answer = DialogResult.Yes
        Click(form.KryptonButton4)
        Assert.Equal("btnAkceRestart", Ini("Tasks.ini").ReadString("Noc", "Action", ""))
        Assert.Equal({"Noc"}, form.lbUloženéÚlohy.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub LoadingADateAndTimePresetFillsItsFields()
        ' A date-and-time preset stores True under rbDateAndTime and its date and time under
        ' tbDatumDatum and tbDatumČas.
        SavePreset("Silvestr", "Action", "btnAkceWeb", "rbDateAndTime", True, "tbDatumDatum", "31.12.2026", "tbDatumČas", "23:59:00", "tbUpřesnění1", "http://example.cz/")
        Dim form = Start()
        form.lbUloženéÚlohy.SelectedItem = "Silvestr"
        Pump(50)
        Assert.True(form.btnAkceWeb.Checked AndAlso form.rbDateAndTime.Checked)
        Assert.False(form.rbTime.Checked)
        Assert.Equal("31.12.2026", form.tbDatumDatum.Text)
        Assert.Equal("23:59:00", form.tbDatumČas.Text)
        ' Loading it enables the date fields and disables the time-only field.
        Assert.True(form.tbDatumDatum.Enabled AndAlso Not form.tbČasČas.Enabled)
    End Sub

    <Fact>
    Public Sub KeyEntryRejectsShortMailAndListedKeys()
        Using KeyFile.Holding(JobTests.EasyStartKey)
            Dim form = Start()
            form.XtraTabControl2.SelectedTabPage = form.TabActivation
            Type(form.tbActOverMail, "a@b.cz")
            Type(form.tbActOverKlic, "1234567890123456")
            Click(form.btnOverKlic)
            Assert.Equal({"Chyba ve vstupních datech. Překontrolujte je."}, Messages)

            Type(form.tbActOverMail, "novak@example.cz")
            ' The listed key with its dashes removed still matches the file's line, so it counts
            ' as already inserted and the entry panel changes colour.
            Type(form.tbActOverKlic, JobTests.EasyStartKey.Replace("-", ""))
            Click(form.btnOverKlic)
            Assert.Equal("Aktivační klíč je již vložen", form.lblActOverKlice.Text)
            Assert.Equal(Color.FromArgb(255, 192, 255), form.PanActZadávání.StateCommon.Back.Color1)
        End Using
    End Sub

    <Fact>
    Public Sub SameVersionHidesTheDownloadButton()
        Dim form = StartUpdateCheck()
        ' A version equal to the program's 5.0 hides the download button and sets the panel's
        ' colour.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "dwn.txt"), "5.0")
        Assert.True(WaitFor(Function() form.lblWebVerze.Text = "5.0", 5))
        Assert.False(form.btnStáhnouNovouVerzi.Visible)
        Assert.Equal(Color.FromArgb(191, 210, 234), form.panAktual.StateCommon.Back.Color1)
    End Sub

    <Fact>
    Public Sub FreedJumpListSlotShowsADash()
        Dim settings = Ini("Settings.ini")
        ' Slot 3 is filled before start, so the preview shows it at load.
        settings.Write("JumpList", "Item3Name", "Ráno")
        Dim form = Start()
        form.XtraTabControl2.SelectedTabPage = form.TabSettings
        Assert.Contains(vbCrLf & "3: Ráno", form.lblNáhledJumplistu.Text)
        form.KryptonNumericUpDown1.Value = 3
        ' KryptonButton6 frees the slot numbered by KryptonNumericUpDown1. The entry then reads
        ' "-" whether it holds a dash or was removed, and the visible save button shows the change
        ' is unsaved.
        Click(form.KryptonButton6)
        Assert.Contains(vbNewLine & "3: -", form.lblNáhledJumplistu.Text)
        Assert.Equal("-", settings.ReadString("JumpList", "Item3Name", "-"))
        Assert.True(form.btnSetSave.Visible)
    End Sub
End Class
