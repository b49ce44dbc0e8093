' Schedules one system action (hibernate, media playback, log off, run a program, restart, sleep,
' download, shut down, open a web page, or show a message) and runs it when a time, date-and-time
' or countdown trigger is met. The action buttons choose which detail fields and browse buttons
' are enabled, and the program and download actions are allowed only when aktivováno is set. While
' povolit is set, the timer tick checks the chosen trigger. When the trigger is met it raises
' provéstAkci, and the same tick then runs the checked action, adds one to its counter in
' Settings.ini and updates the taskbar state. A save handler writes the action, trigger values and
' detail fields into Tasks.ini under the typed task name, then refills two combo boxes with the
' file's section names.
Imports System.Diagnostics

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'DEFINICE
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\Settings.ini")
    ''' <summary>
    ''' Each saved task is a section named by tbUložit, holding the keys Action, the trigger flag
    ''' and value keys, tbUpřesnění1 and tbUpřesnění2.
    ''' </summary>
    Dim iniT As New workIni.IniReader(My.Application.Info.DirectoryPath & "\Tasks.ini") 'Ini pro plánovač

    ''' <summary>
    ''' Checked by the program and download action handlers; when False they switch the selection
    ''' back to the shutdown action.
    ''' </summary>
    Dim aktivováno As Boolean
    ''' <summary>
    ''' The trigger is checked only while this is True, and the tick clears it both when the trigger
    ''' fires and again before the action runs.
    ''' </summary>
    Dim povolit As Boolean
    ''' <summary>
    ''' Raised by the trigger check and read later in the same tick, where it is reset before the
    ''' action runs, so each firing runs the action once.
    ''' </summary>
    Dim provéstAkci As Boolean

    ''' <summary>
    ''' Assigned just before StartPlánu and StopPlánu run and read right after them; the task is
    ''' written to Tasks.ini only when it then equals "Save".
    ''' </summary>
    Dim UložitPlán As String

    ''' <summary>
    ''' The four characters that a decoded key line of myGold.act must give for this program:
    ''' product code "55" and version 5.0.
    ''' </summary>
    Dim oznaceniprogramu As String = "5550"
    Dim pcverze As String = "5.0"
    Dim actPokusůZbývá As Integer = 20
    Dim CommandInputArg As String
    Dim MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList

    Friend WithEvents btnKonecPlánu As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOpen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblStav As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents pbPlán As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents tbUložit As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lbUloženéÚlohy As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents chbObnovitOkno As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lbJumpList As ComponentFactory.Krypton.Toolkit.KryptonComboBox

#Region "Application Command Button"
    ''' <summary>
    ''' When activated, both detail fields and the open-file browser are enabled, for an executable
    ''' path plus its arguments. Otherwise the user may jump to the activation tab, and the
    ''' selection is moved to the shutdown action, so this action cannot stay selected.
    ''' </summary>
    Private Sub btnAkceProgram_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAkceProgram.Click
        'Je komerční ?
        Dim Komerční As Boolean
        Komerční = aktivováno


        If Komerční Then
            'Upřesnění
            lblUpřesnění.Text = "Upřesnění 1: Zadejte cestu k cílovému souboru; Upřesnění 2: Parametr"

            'Povolení správného pole
            tbUpřesnění1.Enabled = True
            tbUpřesnění2.Enabled = True
            btnOpen.Enabled = True
            btnSave.Enabled = False
        Else

            Dim OdpovězAktivovat As Boolean
            ' The comparison is True only when the user answers Yes; No leaves the current tab as
            ' it is.
            OdpovězAktivovat = MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." + vbCrLf + "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = vbYes
            If OdpovězAktivovat Then
                XtraTabControl2.SelectedTabPage = TabActivation
            End If
            btnAkceVypnout.Checked = True
            ' The shutdown handler is called directly with Nothing for both arguments, so it must
            ' not use sender or e.
            btnAkceVypnout_Click_1(Nothing, Nothing)

        End If 'Není Komerční


    End Sub

    ''' <summary>
    ''' Only the first field is used, and its text is what the message box shows when the plan
    ''' fires.
    ''' </summary>
    Private Sub btnAkceZpráva_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAkceZpráva.Click
        'Upřesnění
        lblUpřesnění.Text = "Zadejte text zprávy"

        'Povolení správného pole
        tbUpřesnění1.Enabled = True
        tbUpřesnění2.Enabled = False
        btnOpen.Enabled = False
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' The first field is the source URL and the second is the local target, which the save-file
    ''' browser can fill. The activation gate is the same as for the program action.
    ''' </summary>
    Private Sub btnAkceStáhnout_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAkceStáhnout.Click
        'Je komerční ?
        Dim Komerční As Boolean
        Komerční = aktivováno

        If Komerční Then
            'Upřesnění
            lblUpřesnění.Text = "Upřesnění 1: Zadejte cestu k cílovému souboru; Upřesnění 2: Zadejte umístění pro uložení"

            'Povolení správného pole
            tbUpřesnění1.Enabled = True
            tbUpřesnění2.Enabled = True
            btnOpen.Enabled = False
            btnSave.Enabled = True
        Else

            Dim OdpovězAktivovat As Boolean
            OdpovězAktivovat = MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." + vbCrLf + "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = vbYes
            If OdpovězAktivovat Then
                XtraTabControl2.SelectedTabPage = TabActivation
            End If
            btnAkceVypnout.Checked = True
            btnAkceVypnout_Click_1(Nothing, Nothing)

        End If 'Není Komerční


    End Sub

    ''' <summary>
    ''' The first field is passed on its own to Process.Start, which hands it to the shell so the
    ''' system's default handler opens it.
    ''' </summary>
    Private Sub btnAkceWeb_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAkceWeb.Click
        'Upřesnění
        lblUpřesnění.Text = "Zadejte webovou adresu"

        'Povolení správného pole
        tbUpřesnění1.Enabled = True
        tbUpřesnění2.Enabled = False
        btnOpen.Enabled = False
        btnSave.Enabled = False
    End Sub

    'DragDrop
    Private Sub tbUpřesnění1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tbUpřesnění1.DragDrop

        Dim Cesty As Array
        ' "FileNameW" gives an array of dropped paths, and only the first one is used. Dropped
        ' text carries none, and leaves the field as it is.
        Cesty = e.Data.GetData("FileNameW", False)

        If Cesty IsNot Nothing Then tbUpřesnění1.Text = Cesty.GetValue(0)

    End Sub

    ''' <summary>
    ''' Always offers Copy, so any drag is accepted over the field; DragDrop then ignores data
    ''' without file names.
    ''' </summary>
    Private Sub tbUpřesnění1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tbUpřesnění1.DragOver
        e.Effect = DragDropEffects.Copy

    End Sub
#End Region

    'Tlačítka
#Region "Application/Save Button"

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        ' Clearing the name first means a cancelled dialog leaves it empty, so the field keeps its
        ' previous value.
        OpenDialog.FileName = ""
        OpenDialog.ShowDialog()
        If OpenDialog.FileName <> "" Then
            tbUpřesnění1.Text = OpenDialog.FileName
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Same reset as the open dialog: Cancel leaves tbUpřesnění2 unchanged.
        SaveDialog.FileName = ""
        SaveDialog.ShowDialog()
        If SaveDialog.FileName <> "" Then
            tbUpřesnění2.Text = SaveDialog.FileName
        End If
    End Sub

#End Region

    'ČASOVAČ
#Region "Process Handler"

    ''' <summary>
    ''' The clock label is updated on every tick, armed or not. The countdown branch lowers the
    ''' fields by one second per tick, so it tracks real seconds only if the timer's interval is one
    ''' second.
    ''' </summary>
    Private Sub timProcess_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timProcess.Tick

        'Zobrazení datumu a času
        lblStav.Text = Now

        If povolit Then
            'Windows 7 Support - zobrazení statusu
            Try
                ' Any exception from the taskbar call is swallowed so the trigger check still
                ' runs.
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.Indeterminate)
            Catch ex As Exception

            End Try


            Dim pDen As String
            Dim pMěsíc As String

#Region "Kontrola stavu"
            'POKUD tbČasČas = time
            If rbTime.Checked = True AndAlso tbČasČas.Text = TimeOfDay Then

                ' The field's text must equal TimeOfDay converted to a string in the current
                ' culture's format, and only on a tick that lands on that exact second.
                provéstAkci = True
                povolit = False

            ElseIf rbDateAndTime.Checked = True Then 'POKUD tbDatumDatum + tbDatumČas = date + time

                'Print current date to string
                pDen = Now.Day
                pMěsíc = Now.Month

                ' Day and month are padded to two digits, so day 5 and month 11 give "05.11." plus
                ' the year. TimeString is in HH:mm:ss form, so the field pair must read, for
                ' example, "05.11.<year> 14:30:00".
                If pDen.Length = 1 Then
                    pDen = "0" & pDen
                End If
                If pMěsíc.Length = 1 Then
                    pMěsíc = "0" & pMěsíc
                End If

                'If controls = current time
                If tbDatumDatum.Text & " " & tbDatumČas.Text = pDen & "." & pMěsíc & "." & Now.Year & " " & TimeString Then

                    provéstAkci = True
                    povolit = False

                End If

            ElseIf rbCountdown.Checked = True Then 'POKUD rbCountdown

                'Variable 60 = tbCdMin
                If chbObnovitOkno.Checked = True And tbCdHour.Text = "0" And tbCdMin.Text = "1" And tbCdSec.Text = "0" Then
                    ' With exactly 0 h 1 min 0 s left, the window is shown and set to Minimized
                    ' and then Normal, so it ends up restored whatever state it was in.
                    Me.Show()
                    Me.WindowState = Windows.Forms.FormWindowState.Minimized
                    Me.WindowState = Windows.Forms.FormWindowState.Normal
                End If

                ' The zero check comes before the decrement, so a countdown that reaches 0:00:00
                ' on one tick fires on the next one. Example: 1:00:00 becomes 0:59:59, 0:05:00
                ' becomes 0:04:59, and 0:00:07 becomes 0:00:06.
                If Int(tbCdHour.Text) + Int(tbCdMin.Text) + Int(tbCdSec.Text) = 0 Then
                    provéstAkci = True
                    povolit = False
                ElseIf Int(tbCdSec.Text) = 0 Then

                    If Int(tbCdMin.Text) = 0 Then

                        If Int(tbCdHour.Text) = 0 Then

                            Exit Sub
                        Else

                            ' The text fields are decremented through VB's implicit
                            ' string-to-number conversion, and the result is written back as text.
                            tbCdHour.Text -= 1
                            tbCdMin.Text = 59
                            tbCdSec.Text = 59

                        End If

                    Else

                        tbCdMin.Text -= 1
                        tbCdSec.Text = 59

                    End If

                Else

                    tbCdSec.Text -= 1

                End If


            End If

            ' Checked apart from the trigger above, which for a date and time always takes its
            ' own branch.
            If chbObnovitOkno.Checked = True Then 'Etapový stav

                ' Slot (0,0) holds the target and slot (0,1) holds now, both as seconds since
                ' midnight. Example: a target of 14:30:00 gives 52200 and now 14:29:00 gives
                ' 52140; the difference of 60 shows the window one minute ahead.
                Dim EtapOkna(0, 1) As Integer
                If rbTime.Checked = True Then
                    'Nastavení okna
                    EtapOkna(0, 0) = CDate(tbČasČas.Text).Hour * 60 * 60 + CDate(tbČasČas.Text).Minute * 60 + CDate(tbČasČas.Text).Second
                    EtapOkna(0, 1) = Now.Hour * 60 * 60 + Now.Minute * 60 + Now.Second

                    'Zobrazení okna
                    If EtapOkna(0, 0) - EtapOkna(0, 1) = 60 Then
                        Me.Show()
                        Me.WindowState = Windows.Forms.FormWindowState.Minimized
                        Me.WindowState = Windows.Forms.FormWindowState.Normal
                    End If
                End If

                ' Only the time of day is compared here, with the date field ignored, so the
                ' one-minute reminder can also appear on days other than the target date.
                If rbDateAndTime.Checked = True Then
                    'Nastavení okna
                    EtapOkna(0, 0) = CDate(tbDatumČas.Text).Hour * 60 * 60 + CDate(tbDatumČas.Text).Minute * 60 + CDate(tbDatumČas.Text).Second
                    EtapOkna(0, 1) = Now.Hour * 60 * 60 + Now.Minute * 60 + Now.Second

                    'Zobrazení okna
                    If EtapOkna(0, 0) - EtapOkna(0, 1) = 60 Then
                        Me.Show()
                        Me.WindowState = Windows.Forms.FormWindowState.Minimized
                        Me.WindowState = Windows.Forms.FormWindowState.Normal
                    End If
                End If

            End If
#End Region


        End If 'povolit

        If provéstAkci Then

            ' The back colour is changed and the form repainted before the action, because some
            ' actions block the UI thread or end the session.
            KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
            Refresh() 'Refresh - unresponding
            Try


                ' Both flags are cleared before the action runs, so neither an exception nor a
                ' later tick runs it a second time.
                provéstAkci = False
                povolit = False

                pbPlán.Enabled = False
                btnKonecPlánu.Text = "Zadat nový plán"

                If btnAkceHibernace.Checked = True Then
                    ' Each branch first adds one to its own counter in the Stat section of
                    ' Settings.ini, so a stored 3 becomes 4. The counter is written even when the
                    ' action then throws.
                    ini.Write("Stat", "Hib", ini.ReadInteger("Stat", "Hib", 0) + 1)
                    ' Both flags passed to SetSuspendState are True, forcing hibernation and
                    ' disabling wake events.
                    Application.SetSuspendState(PowerState.Hibernate, True, True)

                ElseIf btnAkceHudba.Checked = True Then
                    'Hrát hudbu/video
                    ini.Write("Stat", "Hud", ini.ReadInteger("Stat", "Hud", 0) + 1)
                    AxWindowsMediaPlayer1.URL = tbUpřesnění1.Text
                    AxWindowsMediaPlayer1.settings.volume = 100

                ElseIf btnAkceOdhlásit.Checked = True Then
                    'Odhlásit uživatele
                    ini.Write("Stat", "Odh", ini.ReadInteger("Stat", "Odh", 0) + 1)
                    ' "-l" logs off the current user.
                    Process.Start("shutdown.exe", "-l")

                ElseIf btnAkceProgram.Checked = True Then
                    'Spustit program
                    ini.Write("Stat", "Pro", ini.ReadInteger("Stat", "Pro", 0) + 1)
                    ' The first field is the executable and the second is passed as its argument
                    ' string.
                    Process.Start(tbUpřesnění1.Text, tbUpřesnění2.Text)

                ElseIf btnAkceRestart.Checked = True Then
                    'Restartování počítače
                    ini.Write("Stat", "Res", ini.ReadInteger("Stat", "Res", 0) + 1)
                    ' "-r" restarts the computer, and "-t 00" removes the delay.
                    Process.Start("shutdown", "-r -t 00")

                ElseIf btnAkceSpánek.Checked = True Then
                    'Uspat počítač
                    ini.Write("Stat", "Spa", ini.ReadInteger("Stat", "Spa", 0) + 1)
                    Application.SetSuspendState(PowerState.Suspend, True, True)

                ElseIf btnAkceStáhnout.Checked = True Then
                    'Stáhnout soubor
                    ini.Write("Stat", "Sta", ini.ReadInteger("Stat", "Sta", 0) + 1)
                    ' DownloadFile runs synchronously, so the form does not respond until the
                    ' transfer ends or fails.
                    My.Computer.Network.DownloadFile(tbUpřesnění1.Text, tbUpřesnění2.Text)

                ElseIf btnAkceVypnout.Checked = True Then
                    'Vypnout počítač
                    ini.Write("Stat", "Vyp", ini.ReadInteger("Stat", "Vyp", 0) + 1)
                    ' "-s" shuts the computer down, and "-t 00" removes the delay.
                    Process.Start("shutdown", "-s -t 00")

                ElseIf btnAkceWeb.Checked = True Then
                    'Otevřít stránku v běžném prohlížíči v systému
                    ini.Write("Stat", "Web", ini.ReadInteger("Stat", "Web", 0) + 1)
                    Process.Start(tbUpřesnění1.Text)

                ElseIf btnAkceZpráva.Checked = True Then
                    'Zobrazit variantu zprávy
                    ini.Write("Stat", "Zpr", ini.ReadInteger("Stat", "Zpr", 0) + 1)
                    ' MsgBoxSetForeground brings the message in front of other windows when the
                    ' plan fires.
                    MsgBox(tbUpřesnění1.Text, MsgBoxStyle.MsgBoxSetForeground)

                End If

            Catch ex As Exception

                ' Any failure from the chosen action is only reported here; the plan stays
                ' finished and is not re-armed.
                MsgBox("Nastal problém s provedením akce:" + vbCrLf + ex.Message, MsgBoxStyle.Exclamation)

            End Try

            'Windows 7 Support - Návratový stav (Hotov)
            Try
                ' The taskbar bar is filled to 100 of 100 and set to the Error state as a finished
                ' marker, after the action whether or not it failed.
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(100, 100)
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.Error)
            Catch ex As Exception

            End Try

        End If 'ProvéstAkci

    End Sub

#End Region

    'Plánovač
#Region "Plánovač"

    ''' <summary>
    ''' An empty name is rejected. A name whose Action key already holds a value asks before
    ''' overwriting, and No cancels. The first checked action button is stored in a fixed order.
    ''' Trigger keys are written only for the selected trigger type, and both detail fields are
    ''' always written.
    ''' </summary>
    Private Sub KryptonButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click

        If tbUložit.Text = "" Then
            MsgBox("Nezadali jste název úlohy")
            Exit Sub
        ElseIf iniT.ReadString(tbUložit.Text, "Action", "") = "" Then

        Else 'POKUD ZADANÁ ÚLOHA JIŽ EXISTUJE !!!
            If MsgBox("Úloha s tímto názvem již existuje. Chcete jí přepsat?", MsgBoxStyle.YesNo) = vbNo Then
                Exit Sub
            End If
        End If

        ' StartPlánu and then StopPlánu run with the flag set, and the flag is read only after
        ' both return.
        UložitPlán = True
        StartPlánu()
        StopPlánu()

        If UložitPlán = "Save" Then

            'Akce
            If btnAkceHibernace.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceHibernace")

            ElseIf btnAkceHudba.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceHudba")

            ElseIf btnAkceOdhlásit.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceOdhlásit")

            ElseIf btnAkceProgram.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceProgram")

            ElseIf btnAkceRestart.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceRestart")

            ElseIf btnAkceSpánek.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceSpánek")

            ElseIf btnAkceStáhnout.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceStáhnout")

            ElseIf btnAkceVypnout.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceVypnout")

            ElseIf btnAkceWeb.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceWeb")

            ElseIf btnAkceZpráva.Checked Then
                iniT.Write(tbUložit.Text, "Action", "btnAkceZpráva")

            End If
            'Čas

            If rbTime.Checked Then
                ' The Boolean is written as its string form, together with the time text that the
                ' tick compares.
                iniT.Write(tbUložit.Text, "rbTime", rbTime.Checked)
                iniT.Write(tbUložit.Text, "tbČasČas", tbČasČas.Text)
            ElseIf rbDateAndTime.Checked Then
                iniT.Write(tbUložit.Text, "rbDateAndTime", rbDateAndTime.Checked)
                iniT.Write(tbUložit.Text, "tbDatumDatum", tbDatumDatum.Text)
                iniT.Write(tbUložit.Text, "tbDatumČas", tbDatumČas.Text)
            ElseIf rbCountdown.Checked Then
                iniT.Write(tbUložit.Text, "rbCountdown", rbCountdown.Checked)
                iniT.Write(tbUložit.Text, "tbCdSec", tbCdSec.Text)
                iniT.Write(tbUložit.Text, "tbCdMin", tbCdMin.Text)
                iniT.Write(tbUložit.Text, "tbCdHour", tbCdHour.Text)
            End If

            'upřesnění
            iniT.Write(tbUložit.Text, "tbUpřesnění1", tbUpřesnění1.Text)
            iniT.Write(tbUložit.Text, "tbUpřesnění2", tbUpřesnění2.Text)


        End If

        ' The flag is cleared whether or not the task was written.
        UložitPlán = False
        'Windows 7 Support - Zruší status
        Try
            ' Taskbar progress is cleared, with failures ignored as in the tick.
            Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(0, 100)
            Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.NoProgress)
        Catch ex As Exception

        End Try
        'Zrušení ComboBoxu
        lbUloženéÚlohy.Items.Clear()
        ' Both lists are rebuilt from scratch, so a newly saved name appears alongside the
        ' existing ones.
        lbJumpList.Items.Clear()

        'ComboBox přidávání hodnot
        Dim i As Integer
        ' The loop stops at the first index whose section lookup throws, so at most 1000 names are
        ' listed. Both boxes receive the same names in the same order.
        For i = 0 To 999
            Try
                lbUloženéÚlohy.Items.Add(iniT.GetSectionNames(i))
                'Jumplist
                lbJumpList.Items.Add(iniT.GetSectionNames(i))
            Catch ex As Exception
                Exit For
            End Try
        Next

    End Sub

#End Region

End Class
