' Sets up the main window, which restores saved settings and statistics, checks activation keys
' and offers a taskbar Start/Stop pair for planned tasks. Two INI helpers carry state across runs:
' ini holds the window settings, statistics and last registration, and iniT holds the saved tasks,
' one section per task. The Load event restores geometry, and the Shown event runs a fixed
' sequence: a write-access probe, statistics, activation, command-line handling, the task list and
' the taskbar buttons. Activation is read from myGold.act in the system folder at startup, after a
' key is saved (through a timer) and whenever the key tab is opened.
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        'Nastavení uložená tlačítkem Uložit změny a při zavření okna
        numOpacity.Value = ini.ReadInteger("General", "Opac", numOpacity.Value)
        ' The stored value is a percentage, so 85 becomes an Opacity of 0.85.
        Me.Opacity = numOpacity.Value / 100
        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", chbOnTop.Checked)
        chbInTask.Checked = ini.ReadBoolean("General", "OnTask", chbInTask.Checked)
        chbHideToSysTray.Checked = ini.ReadBoolean("General", "HideToSysTray", chbHideToSysTray.Checked)
        ' Location and size are written only by FormClosing, and only when the window was in a
        ' normal state, so these values never describe a maximized, minimized or half-screen
        ' window.
        Me.Location = New Point(ini.ReadInteger("General", "LocX", Me.Location.X), ini.ReadInteger("General", "LocY", Me.Location.Y))
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))
    End Sub

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        'Program
        Try
            ' Creating and then deleting a folder named after the current month number (1 to 12)
            ' probes write access to the program directory. If either step throws, tab pages 1 to
            ' 3 are disabled. A folder of that name that is already there is not the probe's, and
            ' is left as it is.
            If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\" & Now.Month) Then
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month)
                My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
        Catch ex1 As Exception
            If MsgBox("Chyba 53/001- Přístup odepřen" & vbCrLf & "Chcete otevřít webovou stránku s řešením chyby?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://help.example/Errors.html")
                Catch ex2 As Exception
                End Try
            End If
            XtraTabControl2.TabPages.Item(1).PageEnabled = False
            XtraTabControl2.TabPages.Item(2).PageEnabled = False
            XtraTabControl2.TabPages.Item(3).PageEnabled = False
        End Try

        'Statistiky
        Dim pocetStartu As Integer = ini.ReadInteger("Stat", "StSum", 0) : pocetStartu += 1
        ini.Write("Stat", "StSum", pocetStartu)
        lblStatSumStart.Text = pocetStartu
        ' The label shows the previous start time before the key is overwritten with the current
        ' time, so the first run shows "-?-".
        lblStatLastStart.Text = ini.ReadString("Stat", "StLast", "-?-") : ini.Write("Stat", "StLast", Date.Now)
        ' &= appends each stored counter to the label's designer caption instead of replacing it.
        lblVyp.Text &= ini.ReadInteger("Stat", "Vyp", 0)
        lblSpa.Text &= ini.ReadInteger("Stat", "Spa", 0)
        lblOdh.Text &= ini.ReadInteger("Stat", "Odh", 0)
        lblPro.Text &= ini.ReadInteger("Stat", "Pro", 0)
        lblSta.Text &= ini.ReadInteger("Stat", "Sta", 0)
        lblRes.Text &= ini.ReadInteger("Stat", "Res", 0)
        lblHib.Text &= ini.ReadInteger("Stat", "Hib", 0)
        lblHud.Text &= ini.ReadInteger("Stat", "Hud", 0)
        lblZpr.Text &= ini.ReadInteger("Stat", "Zpr", 0)
        lblWeb.Text &= ini.ReadInteger("Stat", "Web", 0)
        bgwActDateDown.RunWorkerAsync()

        'Aktivace
        lblPcVerze.Text = pcverze
        ' A RichTextBox is used only to split the key file into lines. If LoadFile fails, Lines is
        ' empty and the loop below goes straight to the not-activated branch.
        Dim myRTB As New RichTextBox
        Try
            myRTB.LoadFile((Environment.GetFolderPath(Environment.SpecialFolder.System) & "\myGold.act"), RichTextBoxStreamType.PlainText)
        Catch ex As Exception
        End Try
        Dim data As String = ""
        Dim i As Integer = 0
        ' For each line, dashes are stripped and the first two digits divide the rest. Characters
        ' 8 to 11 of the quotient's text are then compared with oznaceniprogramu. The loop ends
        ' only by a match or by an exception, so running past the last line, or any line that
        ' fails to parse, leaves the form disabled with timNeaktivováno running.
        Do
            Try
                data = myRTB.Lines(i)
                data = data.Replace("-", "")
                data = (Int(data.Remove(0, 2)) / Int(data.Substring(0, 2)))
                data = data.Substring(8, 4)
                i += 1
                If data = oznaceniprogramu Then
                    aktivováno = True
                    lblStavAktivace.Text = "Program je aktivován. Omezení jsou deaktivována."
                    btnAktivovat.Text = "Aktivovat další program"
                    ProgressBar1.Visible = False
                    panAktiv.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Me.Refresh()
                    Exit Do
                End If
            Catch ex2 As Exception
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
                timNeaktivováno.Enabled = True
                Me.Enabled = False
                Exit Do
            End Try
        Loop

        'Command line
        Dim BeginOfDesiredArgument As String = ""
        Dim DesiredArgument As String = ""
        For Each arg As String In My.Application.CommandLineArgs
            If arg.ToLower.StartsWith(BeginOfDesiredArgument) Then
                DesiredArgument = arg.Remove(0, BeginOfDesiredArgument.Length)
            End If
        Next
        CommandInputArg = DesiredArgument
        If CommandInputArg = "actme" Then
            XtraTabControl2.SelectedTabPage = TabActivation
        ElseIf CommandInputArg <> "" Then
            XtraTabControl2.SelectedTabPage = TabTask
            lbUloženéÚlohy.Text = CommandInputArg
            btnStartPlánu_Click(Nothing, Nothing)
        End If

        'Načítání úloh a položek JumpListu
        KryptonLabel24.Text = "Stav nastavení: Žádné změny"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
        btnSetSave.Visible = False
        Me.Refresh()

        lbUloženéÚlohy.Items.Clear()
        lbJumpList.Items.Clear()
        ' GetSectionNames is read by index until it throws, which ends the loop. This caps both
        ' lists at 1000 task names, and both lists receive the same names in the same order. The
        ' loop reuses the i declared for the activation loop.
        For i = 0 To 999
            Try
                lbUloženéÚlohy.Items.Add(iniT.GetSectionNames(i))
                lbJumpList.Items.Add(iniT.GetSectionNames(i))
            Catch ex As Exception
                Exit For
            End Try
        Next

        ' Any failure while building the thumbnail toolbar is swallowed, so the form still works
        ' without the taskbar buttons.
        Try
            Dim startimg As Icon = My.Resources.start
            Dim stopimg As Icon = My.Resources._stop

            Dim buttonStart As New ThumbnailToolbarButton(startimg, "Spustit plánovanou úlohu")
            Dim buttonStop As New ThumbnailToolbarButton(stopimg, "Zastavit plánovanou úlohu")

            ' The taskbar buttons call the same click handlers as the form's Start and End
            ' buttons.
            AddHandler buttonStart.Click, AddressOf Me.btnStartPlánu_Click
            AddHandler buttonStop.Click, AddressOf Me.btnKonecPlánu_Click

            TaskbarManager.Instance.ThumbnailToolbars.AddButtons(Me.Handle, buttonStart, buttonStop)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Pokud není okno ve full-screenu, maximalizovaném, minimalizovaném nebo přichycuje okno vždy na polovinu obrazovky, tak ukládej polohu a velost okna
        If (Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height) Then
        ElseIf Me.WindowState = FormWindowState.Maximized Then
        ElseIf Me.WindowState = FormWindowState.Minimized Then
        ElseIf Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then
        Else
            ini.Write("General", "LocX", Me.Location.X)
            ini.Write("General", "LocY", Me.Location.Y)
            ini.Write("General", "SizX", Me.Size.Width)
            ini.Write("General", "SizY", Me.Size.Height)
        End If

        'Zavření programu
        If btnKonecPlánu.Text = "Zadat nový plán" Then : Exit Sub : End If
        ' A disabled Start button marks a running plan. Answering No cancels the close.
        If btnStartPlánu.Enabled = False Then
            If MsgBox("Uzavřením tohoto okna dojde k zastavení plánu." & vbCrLf & "Přejete si tedy zastavit plán a zavřít toto okno?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then e.Cancel = True
        End If
    End Sub

    Private Sub btnOverKlic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOverKlic.Click
        'Proměnné
        Dim i As Integer
        Dim zapisovatlic As Boolean

        Try
            zapisovatlic = True
            'Kontrola před-aktivace
            Dim subklic As String = ""
            Dim PcKey As String = ""
            tbActOverMail.Text = tbActOverMail.Text.ToUpper()
            ' Each of the first eight characters of the upper-cased text becomes one digit.
            ' Letters map in fixed pairs such as A/Z and B/O, and any other character maps to 4.
            ' Text shorter than eight characters makes Substring throw, which ends in the outer
            ' error message.
            For i = 0 To 7
                If tbActOverMail.Text.Substring(i, 1) = "A" Or tbActOverMail.Text.Substring(i, 1) = "Z" Then
                    subklic &= 0
                ElseIf tbActOverMail.Text.Substring(i, 1) = "B" Or tbActOverMail.Text.Substring(i, 1) = "O" Then
                    subklic &= 7
                ElseIf tbActOverMail.Text.Substring(i, 1) = "C" Or tbActOverMail.Text.Substring(i, 1) = "N" Then
                    subklic &= 6
                ElseIf tbActOverMail.Text.Substring(i, 1) = "D" Or tbActOverMail.Text.Substring(i, 1) = "P" Then
                    subklic &= 8
                ElseIf tbActOverMail.Text.Substring(i, 1) = "E" Or tbActOverMail.Text.Substring(i, 1) = "Q" Then
                    subklic &= 1
                ElseIf tbActOverMail.Text.Substring(i, 1) = "F" Or tbActOverMail.Text.Substring(i, 1) = "R" Then
                    subklic &= 4
                ElseIf tbActOverMail.Text.Substring(i, 1) = "G" Or tbActOverMail.Text.Substring(i, 1) = "S" Then
                    subklic &= 1
                ElseIf tbActOverMail.Text.Substring(i, 1) = "H" Or tbActOverMail.Text.Substring(i, 1) = "T" Then
                    subklic &= 2
                ElseIf tbActOverMail.Text.Substring(i, 1) = "I" Or tbActOverMail.Text.Substring(i, 1) = "U" Then
                    subklic &= 3
                ElseIf tbActOverMail.Text.Substring(i, 1) = "J" Or tbActOverMail.Text.Substring(i, 1) = "V" Then
                    subklic &= 5
                ElseIf tbActOverMail.Text.Substring(i, 1) = "K" Or tbActOverMail.Text.Substring(i, 1) = "W" Then
                    subklic &= 7
                ElseIf tbActOverMail.Text.Substring(i, 1) = "L" Or tbActOverMail.Text.Substring(i, 1) = "X" Then
                    subklic &= 9
                ElseIf tbActOverMail.Text.Substring(i, 1) = "M" Or tbActOverMail.Text.Substring(i, 1) = "Y" Then
                    subklic &= 5
                Else
                    subklic &= 4
                End If
            Next
            ' The same division as in the startup check, but here characters 8 to 11 are removed
            ' and the remaining text must equal the eight-digit value above.
            PcKey = tbActOverKlic.Text.Replace("-", "")
            PcKey = (Int(PcKey.Remove(0, 2)) / Int(PcKey.Substring(0, 2)))
            PcKey = PcKey.Remove(8, 4)

            'Kontrola duplicity klíčů
            For i = 0 To (KryptonListBox1.Items.Count - 1)
                If KryptonListBox1.Items.Count = 0 Then : Exit For : End If
                If KryptonListBox1.Items.Item(i) = tbActOverKlic.Text Then : subklic = "duplicid" : End If
            Next

            'Zapisování
            If PcKey = subklic Then : zapisovatlic = True
                lblActOverKlice.Text = "Ukládá se aktivační klíč..."
                lblActOverKlice.Visible = True
            ElseIf subklic = "duplicid" Then : zapisovatlic = False
                lblActOverKlice.Text = "Aktivační klíč je již vložen"
                lblActOverKlice.Visible = True
            Else : zapisovatlic = False
                lblActOverKlice.Text = "Chybný aktivační klíč"
                lblActOverKlice.Visible = True
            End If

            If zapisovatlic = True Then
                ' The LastReg entries are written to the INI file just before the external
                ' activator is started.
                ini.Write("LastReg", "Program", "Gold! TimeOff")
                ini.Write("LastReg", "Verze", "5.0")
                ini.Write("LastReg", "Path", My.Application.Info.DirectoryPath)
                ini.Write("LastReg", "Key", tbActOverKlic.Text)
                ini.Write("LastReg", "TotalPath", System.Reflection.Assembly.GetExecutingAssembly().Location)
                ' If the activator starts, the form closes. If starting it throws, the form stays
                ' open. Either way the confirmation timer below is enabled.
                Try
                    Process.Start(My.Application.Info.DirectoryPath & "\" & "Gold! Activator.exe")
                    Me.Close()
                Catch ex As Exception
                End Try
                timActZapisovaniAktivace.Enabled = True
            Else
                If subklic = "duplicid" Then
                    ' The lighter pink marks a duplicate key and the stronger pink marks an
                    ' invalid one.
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                    Me.Refresh()
                Else
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                    Me.Refresh()
                End If
            End If
        Catch ex As Exception
            MsgBox("Chyba ve vstupních datech. Překontrolujte je.")
        End Try
    End Sub

    Private Sub timActZapisovaniAktivace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timActZapisovaniAktivace.Tick
        KryptonListBox1.Items.Clear()
        Dim myRTB As New RichTextBox
        Try
            ' If the key file cannot be loaded, failure is reported and the timer is stopped, but
            ' the method goes on with an empty line list.
            myRTB.LoadFile((Environment.GetFolderPath(Environment.SpecialFolder.System) & "\myGold.act"), RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            lblActOverKlice.Text = "Klíč se nepodařilo uložit"
            lblActOverKlice.Visible = True
            timActZapisovaniAktivace.Enabled = False
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Me.Refresh()
        End Try
        Dim i As Integer = 0
        Do
            Try
                KryptonListBox1.Items.Add(myRTB.Lines(i))
                i += 1
            Catch ex As Exception
                Exit Do
            End Try
        Loop

        i = 0
        ' Each non-matching line adds 500 ms to the timer interval, so the growth follows the line
        ' count as well as the number of ticks. Once the interval passes 2500 ms, saving is
        ' reported as failed and the timer stops. A match stops the timer with a success message.
        Do
            Try
                If KryptonListBox1.Items.Item(i) = tbActOverKlic.Text Then
                    lblActOverKlice.Text = "Klíč byl úspěšně uložen"
                    lblActOverKlice.Visible = True
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Me.Refresh()
                    timActZapisovaniAktivace.Enabled = False
                    Exit Do
                Else
                    timActZapisovaniAktivace.Interval += 500
                    If timActZapisovaniAktivace.Interval > 2500 Then
                        lblActOverKlice.Text = "Klíč se nepodařilo uložit"
                        lblActOverKlice.Visible = True
                        timActZapisovaniAktivace.Enabled = False
                        PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                        Me.Refresh()
                    End If
                End If
                i += 1
            Catch ex As Exception
                Exit Do
            End Try
        Loop

        Dim data As String = ""
        Dim i1 As Integer = 0
        ' Repeats the startup activation check on the freshly read file, so a key the activator
        ' has just written takes effect without a restart. Any line that fails to parse still
        ' disables the form.
        Do
            Try
                data = myRTB.Lines(i1)
                data = data.Replace("-", "")
                data = (Int(data.Remove(0, 2)) / Int(data.Substring(0, 2)))
                data = data.Substring(8, 4)
                i1 += 1
                If data = oznaceniprogramu Then
                    aktivováno = True
                    lblStavAktivace.Text = "Program je aktivován. Omezení jsou deaktivována."
                    btnAktivovat.Text = "Aktivovat další program"
                    ProgressBar1.Visible = False
                    panAktiv.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Me.Refresh()
                    Exit Do
                End If
            Catch ex1 As Exception
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
                timNeaktivováno.Enabled = True
                Me.Enabled = False
                Exit Do
            End Try
        Loop
    End Sub

    Private Sub XtraTabControl2_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl2.SelectedPageChanged
        'Kontrola vytvoření klíče
        If XtraTabControl2.SelectedTabPageIndex = 2 Then

            Try
                KryptonListBox1.Items.Clear()
                Dim myRTB As New RichTextBox
                myRTB.LoadFile((Environment.GetFolderPath(Environment.SpecialFolder.System) & "\myGold.act"), RichTextBoxStreamType.PlainText)
                Dim i As Integer = 0
                Do
                    Try
                        KryptonListBox1.Items.Add(myRTB.Lines(i))
                        i += 1
                    Catch ex As Exception
                        Exit Do
                    End Try
                Loop
            Catch ex As Exception
            End Try


        ElseIf XtraTabControl2.SelectedTabPageIndex = 3 Then
            'Náhled v JumpListu
            lblNáhledJumplistu.Text = "Náhled položek JumListu:"
            ' Lists JumpList items 1 to 7 from the INI file, showing "-" for any name that is not
            ' set.
            For i = 1 To 7
                Try
                    lblNáhledJumplistu.Text = lblNáhledJumplistu.Text & vbCrLf & i & ": " & ini.ReadString("JumpList", "Item" & i & "Name", "-")
                Catch ex As Exception
                    Exit For
                End Try
            Next
        End If
    End Sub
End Class
