' Starts and stops a scheduled plan on the form and loads saved plans into it. StartPlánu checks
' the chosen timing mode (clock time, date and time, or countdown) and the chosen action's extra
' inputs, gathering the verdict in the shared flag povolit. Only when every check passes does it
' lock the form down to the chosen options and enable timProcess. StopPlánu undoes that locking,
' clears the media player and updates the taskbar progress. The other handlers re-apply field
' states when a timing mode changes, fill the form from iniT when a saved plan is picked, and edit
' the jump list entries through ini.
Imports System.Drawing

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Every check below may only clear povolit, never set it again, so one failed check is enough
    ''' to reject the plan. provéstAkci is reset so that starting never leaves it set from an
    ''' earlier run.
    ''' </summary>
    Public Sub StartPlánu()
        povolit = True
        provéstAkci = False
        Dim pokus As DateTime
        If rbTime.Checked = True Then
            Try
                ' Assigning the text to a DateTime forces a conversion, so text that is not a
                ' valid time throws and the plan is rejected. The parsed value is not used later.
                pokus = tbČasČas.Text
            Catch chyba As Exception
                povolit = False
            End Try
        ElseIf rbDateAndTime.Checked = True Then
            Try
                pokus = tbDatumČas.Text
                pokus = tbDatumDatum.Text
                ' A date and time already past rejects the plan.
                If (CDate(tbDatumDatum.Text & " " & tbDatumČas.Text) < Now) Then
                    povolit = False
                End If

            Catch chyba As Exception

                povolit = False
            End Try
        ElseIf rbCountdown.Checked = True Then
            ' An empty countdown field becomes 0 so that the Int conversions below do not throw on
            ' it.
            If (tbCdHour.Text = "") Then
                tbCdHour.Text = 0
            End If
            If (tbCdMin.Text = "") Then
                tbCdMin.Text = 0
            End If
            If (tbCdSec.Text = "") Then
                tbCdSec.Text = 0
            End If
            Try
                ' převedeni na sekundy
                Dim celkemSekund As Integer = Int(tbCdSec.Text) + Int(tbCdMin.Text) * 60 + Int(tbCdHour.Text) * 3600
                tbCdHour.Text = 0
                tbCdMin.Text = 0
                tbCdSec.Text = 0


                ' Normalises the total back into hours, minutes and seconds. For example, 0 h 90
                ' min 75 s gives celkemSekund 5475, which shows as 1 h, 31 min, 15 s.
                tbCdHour.Text = Int(celkemSekund / 3600)
                tbCdMin.Text = Int((celkemSekund - Int(tbCdHour.Text) * 3600) / 60)
                tbCdSec.Text = celkemSekund - (tbCdHour.Text * 3600) - (tbCdMin.Text * 60)

                ' Totals under 5 seconds are refused; for example 0 h 0 min 4 s gives 4, which
                ' turns timProcess off and shows a message.
                If celkemSekund < 5 Then
                    timProcess.Enabled = False
                    MsgBox("Plán musí mít alespoň 5 sekund")
                    povolit = False
                End If
            Catch chyba As Exception
                povolit = False
            End Try
        Else
            povolit = False
        End If

        ' Each action has its own input rule: btnAkceHudba and btnAkceProgram need an existing
        ' file in tbUpřesnění1, btnAkceStáhnout needs both fields, and btnAkceWeb and
        ' btnAkceZpráva need a non-empty tbUpřesnění1. The other actions need no extra input, and
        ' having no action checked at all rejects the plan.
        If (btnAkceHibernace.Checked) Then
        ElseIf (btnAkceHudba.Checked) Then
            If My.Computer.FileSystem.FileExists(tbUpřesnění1.Text) = False Then
                povolit = False
            End If
        ElseIf (btnAkceOdhlásit.Checked) Then
        ElseIf (btnAkceProgram.Checked) Then
            If My.Computer.FileSystem.FileExists(tbUpřesnění1.Text) = False Then
                povolit = False
            End If
        ElseIf (btnAkceRestart.Checked) Then
        ElseIf (btnAkceSpánek.Checked) Then
        ElseIf (btnAkceStáhnout.Checked) Then
            If (tbUpřesnění1.Text = "") Then
                povolit = False
            End If
            If (tbUpřesnění2.Text = "") Then
                povolit = False
            Else
                Try
                    ' The target must look like a drive path, with ":\" at index 1 and more than 4
                    ' characters, for example "C:\a.zip". Text of 2 characters, such as "C:",
                    ' makes Substring throw, so it goes to the Catch.
                    If (tbUpřesnění2.Text.Substring(1, 2) = ":\" And tbUpřesnění2.Text.Length > 4) Then

                    Else
                        povolit = False
                        timProcess.Enabled = False
                    End If

                Catch ex As Exception
                    povolit = False
                    timProcess.Enabled = False
                    ' Error number 5 gets the message about an invalid save target that must
                    ' include the file extension, and any other error shows the exception's own
                    ' text.
                    If Err().Number = 5 Then
                        MsgBox("Neplatný cíl pro uložení stahovaného souboru." & vbNewLine & "Zadejte prosím cestu včetně přípony souboru")
                    Else
                        MsgBox("Chyba: " & ex.Message)
                    End If
                End Try
            End If
        ElseIf (btnAkceVypnout.Checked) Then
        ElseIf (btnAkceWeb.Checked) Then
            If tbUpřesnění1.Text = "" Then
                povolit = False
            End If
        ElseIf (btnAkceZpráva.Checked) Then
            If tbUpřesnění1.Text = "" Then
                povolit = False
            End If
        Else
            povolit = False
        End If

        If povolit = False Then
            ' The wording depends on UložitPlán: unless it holds "True", the message says the plan
            ' was not started; with "True" it says the plan was not saved.
            If UložitPlán <> "True" Then
                MsgBox("Plán nebyl spuštěn, protože některé ze vstupních informací jsou chybné nebo chybí")
            Else
                MsgBox("Plán nebyl uložen, protože některé ze vstupních informací jsou chybné nebo chybí")
            End If

        Else
            ' Everything is disabled first and then only the checked option is enabled again, so
            ' the running plan still shows its choices while no other choice can be picked.
            rbTime.Enabled = False
            rbDateAndTime.Enabled = False
            rbCountdown.Enabled = False

            btnSave.Enabled = False
            btnOpen.Enabled = False

            btnAkceZpráva.Enabled = False
            btnAkceWeb.Enabled = False
            btnAkceVypnout.Enabled = False
            btnAkceStáhnout.Enabled = False
            btnAkceSpánek.Enabled = False
            btnAkceRestart.Enabled = False
            btnAkceProgram.Enabled = False
            btnAkceOdhlásit.Enabled = False
            btnAkceHudba.Enabled = False
            btnAkceHibernace.Enabled = False
            chbObnovitOkno.Enabled = False

            If (btnAkceHibernace.Checked) Then
                btnAkceHibernace.Enabled = True
            ElseIf (btnAkceHudba.Checked) Then
                btnAkceHudba.Enabled = True
            ElseIf (btnAkceOdhlásit.Checked) Then
                btnAkceOdhlásit.Enabled = True
            ElseIf (btnAkceProgram.Checked) Then
                btnAkceProgram.Enabled = True
            ElseIf (btnAkceRestart.Checked) Then
                btnAkceRestart.Enabled = True
            ElseIf (btnAkceSpánek.Checked) Then
                btnAkceSpánek.Enabled = True
            ElseIf (btnAkceStáhnout.Checked) Then
                btnAkceStáhnout.Enabled = True
            ElseIf (btnAkceVypnout.Checked) Then
                btnAkceVypnout.Enabled = True
            ElseIf (btnAkceWeb.Checked) Then
                btnAkceWeb.Enabled = True
            ElseIf (btnAkceZpráva.Checked) Then
                btnAkceZpráva.Enabled = True
            End If

            ' The time fields are disabled and made read-only, and then the fields of the active
            ' mode are enabled again. Their values stay visible but cannot be edited while the
            ' plan runs.
            tbDatumDatum.Enabled = False
            tbDatumČas.Enabled = False
            tbCdSec.Enabled = False
            tbCdMin.Enabled = False
            tbCdHour.Enabled = False
            tbČasČas.Enabled = False

            tbDatumDatum.ReadOnly = True
            tbDatumČas.ReadOnly = True
            tbCdSec.ReadOnly = True
            tbCdMin.ReadOnly = True
            tbCdHour.ReadOnly = True
            tbČasČas.ReadOnly = True

            If (rbTime.Checked) Then
                rbTime.Enabled = True
                tbČasČas.Enabled = True
            ElseIf (rbDateAndTime.Checked) Then
                rbDateAndTime.Enabled = True
                tbDatumDatum.Enabled = True
                tbDatumČas.Enabled = True
            ElseIf (rbCountdown.Checked) Then
                rbCountdown.Enabled = True
                tbCdSec.Enabled = True
                tbCdMin.Enabled = True
                tbCdHour.Enabled = True
            End If

            tbUpřesnění1.ReadOnly = True
            tbUpřesnění2.ReadOnly = True

            ' The group's background is set to the same colour in both StartPlánu and StopPlánu,
            ' and Refresh repaints the form straight away instead of waiting.
            KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
            Me.Refresh()

            btnStartPlánu.Enabled = False
            btnKonecPlánu.Enabled = True
            pbPlán.Enabled = True
            btnKonecPlánu.Text = "Zastavit plán"

            ' timProcess is enabled only after the whole form is locked, so it never runs while
            ' the inputs can still be edited.
            timProcess.Enabled = True
            ' After a successful start, a pending "True" becomes "Save". From then on a later
            ' failed validation uses the "not started" message again.
            If (UložitPlán = "True") Then
                UložitPlán = "Save"
            End If
            lbUloženéÚlohy.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse of StartPlánu. It clears both flags and enables every control, then
    ''' enables only the detail fields that the checked action uses.
    ''' </summary>
    Public Sub StopPlánu()
        povolit = False
        provéstAkci = False

        tbDatumDatum.Enabled = True
        tbDatumČas.Enabled = True
        tbCdSec.Enabled = True
        tbCdMin.Enabled = True
        tbCdHour.Enabled = True
        tbČasČas.Enabled = True

        rbTime.Enabled = True
        rbDateAndTime.Enabled = True
        rbCountdown.Enabled = True

        btnAkceZpráva.Enabled = True
        btnAkceWeb.Enabled = True
        btnAkceVypnout.Enabled = True
        btnAkceStáhnout.Enabled = True
        btnAkceSpánek.Enabled = True
        btnAkceRestart.Enabled = True
        btnAkceProgram.Enabled = True
        btnAkceOdhlásit.Enabled = True
        btnAkceHudba.Enabled = True
        btnAkceHibernace.Enabled = True
        tbDatumDatum.ReadOnly = False
        tbDatumČas.ReadOnly = False
        tbCdSec.ReadOnly = False
        tbCdMin.ReadOnly = False
        tbCdHour.ReadOnly = False
        tbČasČas.ReadOnly = False
        tbUpřesnění1.ReadOnly = False
        tbUpřesnění2.ReadOnly = False

        chbObnovitOkno.Enabled = True

        ' Only these actions take extra input. btnAkceProgram enables both detail fields and the
        ' file button, btnAkceStáhnout enables both fields and btnSave, and the rest enable at
        ' most tbUpřesnění1.
        If (btnAkceHibernace.Checked) Then
        ElseIf (btnAkceHudba.Checked) Then
            tbUpřesnění1.Enabled = True
            btnOpen.Enabled = True
        ElseIf (btnAkceOdhlásit.Checked) Then
        ElseIf (btnAkceProgram.Checked) Then
            tbUpřesnění1.Enabled = True
            btnOpen.Enabled = True
            tbUpřesnění2.Enabled = True
        ElseIf (btnAkceRestart.Checked) Then
        ElseIf (btnAkceSpánek.Checked) Then
        ElseIf (btnAkceStáhnout.Checked) Then
            tbUpřesnění1.Enabled = True
            tbUpřesnění2.Enabled = True
            btnSave.Enabled = True
        ElseIf (btnAkceVypnout.Checked) Then
        ElseIf (btnAkceWeb.Checked) Then
            tbUpřesnění1.Enabled = True
        ElseIf (btnAkceZpráva.Checked) Then
            tbUpřesnění1.Enabled = True
        End If

        ' Setting Checked to False and back to True raises CheckedChanged again, so the mode's
        ' handler re-disables the time fields that do not belong to that mode after all were
        ' enabled above. For rbCountdown this also runs its activation check again.
        If (rbTime.Checked) Then
            rbTime.Checked = False
            rbTime.Checked = True
        ElseIf (rbDateAndTime.Checked) Then
            rbDateAndTime.Checked = False
            rbDateAndTime.Checked = True

        ElseIf (rbCountdown.Checked) Then
            rbCountdown.Checked = False
            rbCountdown.Checked = True

        End If

        KryptonGroup13.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
        Me.Refresh()

        btnStartPlánu.Enabled = True
        btnKonecPlánu.Enabled = False
        pbPlán.Enabled = False
        ' Setting the URL to an empty string stops anything the media player was playing for the
        ' plan.
        AxWindowsMediaPlayer1.URL = ""
        lbUloženéÚlohy.Enabled = True

        'nastavení lišty na taskbaru
        Try
            ' btnKonecPlánu keeps the text "Zastavit plán" after any start, and then the taskbar
            ' shows 50 of 100 in the Error state; otherwise the progress is cleared. Any exception
            ' from the taskbar calls is swallowed, so stopping still completes.
            If (btnKonecPlánu.Text = "Zastavit plán") Then
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(50, 100)
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.Error)
            Else
                Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.NoProgress)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnStartPlánu_Click(sender As System.Object, e As System.EventArgs) Handles btnStartPlánu.Click
        ' The task tab is brought to the front even when the button is disabled, in which case
        ' only a beep follows.
        XtraTabControl2.SelectedTabPage = TabTask

        If (btnStartPlánu.Enabled = True) Then

            StartPlánu()
        Else
            Beep()
        End If
    End Sub

    Private Sub btnKonecPlánu_Click(sender As System.Object, e As System.EventArgs) Handles btnKonecPlánu.Click
        XtraTabControl2.SelectedTabPage = TabTask
        If (btnKonecPlánu.Enabled = True) Then
            StopPlánu()
        Else
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Picking a saved plan fills the form from iniT, using the list text as the section and one
    ''' key per control. The action is restored first by checking its button and calling its click
    ''' handler with Nothing arguments.
    ''' </summary>
    Private Sub lbUloženéÚlohy_TextChanged(sender As System.Object, e As System.EventArgs) Handles lbUloženéÚlohy.TextChanged
        Dim načtenáAkce As String = iniT.ReadString(lbUloženéÚlohy.Text, "Action", Nothing)
        If (načtenáAkce = "btnAkceHibernace") Then
            btnAkceHibernace.Checked = True
            btnAkceHibernace_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceHudba") Then
            btnAkceHudba.Checked = True
            btnAkceHudba_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceOdhlásit") Then
            btnAkceOdhlásit.Checked = True
            btnAkceOdhlásit_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceProgram") Then
            btnAkceProgram.Checked = True
            btnAkceProgram_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceRestart") Then
            btnAkceRestart.Checked = True
            btnAkceRestart_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceSpánek") Then
            btnAkceSpánek.Checked = True
            btnAkceSpánek_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceStáhnout") Then
            btnAkceStáhnout.Checked = True
            btnAkceStáhnout_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceVypnout") Then
            btnAkceVypnout.Checked = True
            btnAkceVypnout_Click_1(Nothing, Nothing)
        ElseIf (načtenáAkce = "btnAkceWeb") Then
            ' This branch calls the handler before setting Checked, the reverse of the order used
            ' in the other branches.
            btnAkceWeb_Click_1(Nothing, Nothing)
            btnAkceWeb.Checked = True
        ElseIf (načtenáAkce = "btnAkceZpráva") Then
            btnAkceZpráva.Checked = True
            btnAkceZpráva_Click_1(Nothing, Nothing)
        End If

        ' Each Checked assignment can raise that mode's CheckedChanged handler, which turns the
        ' matching time fields on or off before their text is loaded. A missing key falls back to
        ' False.
        rbTime.Checked = iniT.ReadBoolean(lbUloženéÚlohy.Text, "rbTime", False)
        tbČasČas.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbČasČas", Nothing)

        rbDateAndTime.Checked = iniT.ReadBoolean(lbUloženéÚlohy.Text, "rbDateAndTime", False)
        tbDatumDatum.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbDatumDatum", Nothing)
        tbDatumČas.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbDatumČas", Nothing)

        rbCountdown.Checked = iniT.ReadBoolean(lbUloženéÚlohy.Text, "rbCountdown", False)
        tbCdSec.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbCdSec", Nothing)
        tbCdMin.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbCdMin", Nothing)
        tbCdHour.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbCdHour", Nothing)

        tbUpřesnění1.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbUpřesnění1", Nothing)
        tbUpřesnění2.Text = iniT.ReadString(lbUloženéÚlohy.Text, "tbUpřesnění2", Nothing)
    End Sub

    Private Sub rbCountdown_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCountdown.CheckedChanged
        ' When aktivováno is False, the countdown mode cannot stay selected: the user may jump to
        ' TabActivation, and rbTime is checked instead. That raises rbTime_CheckedChanged, which
        ' sets the fields for clock time.
        If aktivováno = False Then
            If (rbCountdown.Checked) Then
                If MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." & vbNewLine & "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    XtraTabControl2.SelectedTabPage = TabActivation
                End If
                rbTime.Checked = True
            End If
        End If

        ' This is checked again after the activation branch, so the countdown fields are enabled
        ' only if the countdown really stayed selected.
        If (rbCountdown.Checked) Then
            tbČasČas.Enabled = False
            tbDatumČas.Enabled = False
            tbDatumDatum.Enabled = False

            tbCdHour.Enabled = True
            tbCdMin.Enabled = True
            tbCdSec.Enabled = True
        End If
    End Sub

    Private Sub rbTime_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbTime.CheckedChanged
        If (rbTime.Checked) Then
            tbČasČas.Enabled = True
            tbDatumČas.Enabled = False
            tbDatumDatum.Enabled = False

            tbCdHour.Enabled = False
            tbCdMin.Enabled = False
            tbCdSec.Enabled = False
        End If
    End Sub

    Private Sub rbDateAndTime_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbDateAndTime.CheckedChanged
        If (rbDateAndTime.Checked) Then
            tbČasČas.Enabled = False
            tbDatumČas.Enabled = True
            tbDatumDatum.Enabled = True

            tbCdHour.Enabled = False
            tbCdMin.Enabled = False
            tbCdSec.Enabled = False
        End If
    End Sub

    Private Sub KryptonButton5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton5.Click
        ' Any edit to the jump list marks the settings as unsaved with the pink background, the
        ' status text and the visible btnSetSave; only later saving clears this.
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        KryptonButton5.Enabled = True
        Me.Refresh()

        If lbJumpList.Text <> "" Then
            ' The key name comes from numJumpList; for example, a value of 3 writes
            ' lbJumpList.Text under "Item3Name" in the JumpList section.
            ini.Write("JumpList", "Item" & numJumpList.Value & "Name", lbJumpList.Text)
        Else
            MsgBox("Nejprve vyberte přednastavenou úlohu")
        End If

        lblNáhledJumplistu.Text = "Náhled položek JumListu:"
        ' The preview is rebuilt from items 1 to 7, with "-" for a missing item. An exception ends
        ' the loop early and leaves a partial preview.
        For i As Integer = 1 To 7
            Try
                lblNáhledJumplistu.Text = lblNáhledJumplistu.Text & vbNewLine & i & ": " & ini.ReadString("JumpList", "Item" & i & "Name", "-")
            Catch ex As Exception
                Exit For
            End Try
        Next
    End Sub

    Private Sub KryptonButton6_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton6.Click
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        KryptonButton5.Enabled = True
        Me.Refresh()

        ' The entry to delete is chosen by KryptonNumericUpDown1, not by numJumpList, so the two
        ' buttons can act on different item numbers.
        ini.DeleteKey("JumpList", "Item" & KryptonNumericUpDown1.Value & "Name")

        lblNáhledJumplistu.Text = "Náhled položek JumListu:"
        For i As Integer = 1 To 7
            Try
                lblNáhledJumplistu.Text = lblNáhledJumplistu.Text & vbNewLine & i & ": " & ini.ReadString("JumpList", "Item" & i & "Name", "-")
            Catch ex As Exception
                Exit For
            End Try
        Next
    End Sub

End Class
