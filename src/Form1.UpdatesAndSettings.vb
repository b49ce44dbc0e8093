' Drives the main form's about, update, settings and shutdown-action pages. A background worker
' downloads the published version into dwn.txt, and a polling timer reads that file to show the
' result and a download button. Settings checkboxes take effect at once and mark the panel as
' unsaved, and the save button writes them to the ini file. The saved values are read back later
' by the tray and taskbar handlers. The jump list is rebuilt from the ini JumpList section on a
' one-shot timer and after each save.
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Turns the selected activation key into a product name and version for the label. Any step
    ''' that throws, such as a non-numeric key or one too short, is swallowed, and the label keeps
    ''' its old text.
    ''' </summary>
    Private Sub KryptonListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles KryptonListBox1.SelectedIndexChanged
        Dim strTmp As String
        Dim strTmp2 As String
        Try


            strTmp = CStr(KryptonListBox1.SelectedItem)
            ' Dashes are removed so the key becomes one run of digits before the numeric
            ' conversions.
            strTmp = strTmp.Replace("-", "")
            ' The first two digits are the divisor and the remaining digits the dividend. Int
            ' converts each to a number and truncates it, and the quotient is turned back into
            ' text when it is assigned to the string.
            strTmp = Int(strTmp.Remove(0, 2)) / Int(strTmp.Substring(0, 2))
            ' Only the four characters from index 8 of the quotient's text are kept. The first two
            ' pick the product and the last two the version.
            strTmp = strTmp.Substring(8, 4)
            Select Case strTmp.Substring(0, 2)
                Case "19"
                    lblAktivovanýProgram.Text = "Gold! EasyStart"
                Case "37"
                    lblAktivovanýProgram.Text = "Gold! MyMemory"
                Case "64"
                    lblAktivovanýProgram.Text = "Gold! DriveSpace"
                Case "55"
                    lblAktivovanýProgram.Text = "Gold! TimeOff"
                Case "94"
                    lblAktivovanýProgram.Text = "Gold! StartUpControl"
                Case "26"
                    lblAktivovanýProgram.Text = "Gold! PassCage"
                Case "41"
                    lblAktivovanýProgram.Text = "Gold! CsList"
                ' An unknown product code still gets a version appended below.
                Case Else
                    lblAktivovanýProgram.Text = "Neznámý program ve verzi"
            End Select
            strTmp2 = strTmp.Substring(2, 2)
            ' The two version digits become a dotted number, so "13" is shown as "1.3".
            strTmp2 = strTmp2.Insert(1, ".")

            lblAktivovanýProgram.Text = lblAktivovanýProgram.Text & " " & strTmp2
        Catch ex As Exception

        End Try


    End Sub

    Private Sub KryptonButton1_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Process.Start("http://www.vendor-portal.example/")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and touches only files, never controls. The timer on the UI thread
    ''' reads the result.
    ''' </summary>
    Private Sub bgwActDateDown_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwActDateDown.DoWork
        'stažení aktuální verze
        Try
            ' A stale dwn.txt is removed first, so the timer cannot show an old version if this
            ' download fails.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") = True Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            ' Downloads to a temporary name with no progress dialog, a 999999 ms timeout and
            ' overwriting on. Renaming only after success means the timer never reads a
            ' half-written file.
            My.Computer.Network.DownloadFile("http://www.vendor-site.example/aktual/vergto.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 999999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
        Catch ex As Exception
            ' If anything failed, dwn.txt is removed so the timer falls into its error branch.
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch ex2 As Exception
            End Try

        End Try

    End Sub

    Private Sub timKontrolaAktualizace_Tick(sender As System.Object, e As System.EventArgs) Handles timKontrolaAktualizace.Tick
        Dim strVerze As String

        ' actPokusůZbývá counts the remaining polls. When it reaches zero the timer stops, but
        ' this tick still reads the file once more.
        If actPokusůZbývá = 0 Then
            timKontrolaAktualizace.Enabled = False
        Else
            actPokusůZbývá -= 1
        End If
        Try
            ' File number 1 is a fixed legacy file handle. If the file is missing because the
            ' download is still running or failed, the catch branch handles it.
            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
            strVerze = LineInput(1)
            FileClose(1)
            ' A newer published version shows the download button and turns the panel pink.
            ' Otherwise the button is hidden and the panel gets its normal blue.
            If strVerze > pcverze Then
                btnStáhnouNovouVerzi.Visible = True
                panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Refresh()
            Else
                btnStáhnouNovouVerzi.Visible = False
                panAktual.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Refresh()
            End If
        Catch ex As Exception
            ' Read failure: the button is hidden, a lighter pink is shown, and the label gets a
            ' try-again-later message.
            btnStáhnouNovouVerzi.Visible = False
            panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Refresh()
            strVerze = "Nepodařilo se zjistit, zkuste to prosím později"
        End Try

        lblWebVerze.Text = strVerze

    End Sub

    ''' <summary>
    ''' Navigates a new browser control, never placed on the form, to the installer address.
    ''' </summary>
    Private Sub btnStáhnouNovouVerzi_Click(sender As System.Object, e As System.EventArgs) Handles btnStáhnouNovouVerzi.Click
        Dim wbwTMP As New WebBrowser
        wbwTMP.Url = New Uri("https://www.vendor-site.example/download/gto.exe")
    End Sub

    ''' <summary>
    ''' Uses the progress bar's Text as a counter through implicit conversion, adding 1 per tick. At
    ''' 100 the timer stops and the form is enabled again.
    ''' </summary>
    Private Sub timNeaktivováno_Tick(sender As System.Object, e As System.EventArgs) Handles timNeaktivováno.Tick
        If ProgressBar1.Text = 100 Then
            timNeaktivováno.Enabled = False

            Me.Enabled = True
        Else
            ProgressBar1.Text += 1

        End If
    End Sub


    Private Sub btnAktivovat_Click(sender As System.Object, e As System.EventArgs) Handles btnAktivovat.Click
        XtraTabControl2.SelectedTabPage = TabActivation
    End Sub

    ''' <summary>
    ''' Needs MYjumplist to exist already. zápisJumplistu creates it before calling this.
    ''' </summary>
    Private Sub WriteJumpList()
        Dim MYjumpTasks As New JumpListCustomCategory("Úkoly")
        Dim MYjumpActions As New JumpListCustomCategory("Připojené akce")
        Dim LaunchItem As JumpListLink
        Dim LaunchItem1 As JumpListLink
        Dim LaunchItem2 As JumpListLink
        Dim LaunchItem3 As JumpListLink
        Dim LaunchItem4 As JumpListLink
        Dim LaunchItem5 As JumpListLink
        Dim LaunchItem6 As JumpListLink

        ' Each of the seven optional items is added only when its ini name is not empty. It starts
        ' this executable with the name in quotes as its argument, uses the jl001.ico icon from
        ' the program folder and goes into the actions category.
        If ini.ReadString("JumpList", "Item1Name", "") <> "" Then
            LaunchItem1 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem1.Title = ini.ReadString("JumpList", "Item1Name", "")
            LaunchItem1.Arguments = """" & ini.ReadString("JumpList", "Item1Name", "") & """"
            ' A missing or bad icon file is ignored, so the item is still added without an icon.
            Try
                LaunchItem1.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try

            MYjumpActions.AddJumpListItems(LaunchItem1)
        End If

        If ini.ReadString("JumpList", "Item2Name", "") <> "" Then
            LaunchItem2 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem2.Title = ini.ReadString("JumpList", "Item2Name", "")
            LaunchItem2.Arguments = """" & ini.ReadString("JumpList", "Item2Name", "") & """"
            Try
                LaunchItem2.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try
            MYjumpActions.AddJumpListItems(LaunchItem2)
        End If

        If ini.ReadString("JumpList", "Item3Name", "") <> "" Then
            LaunchItem3 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem3.Title = ini.ReadString("JumpList", "Item3Name", "")
            LaunchItem3.Arguments = """" & ini.ReadString("JumpList", "Item3Name", "") & """"

            Try
                LaunchItem3.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try
            MYjumpActions.AddJumpListItems(LaunchItem3)
        End If

        If ini.ReadString("JumpList", "Item4Name", "") <> "" Then
            LaunchItem4 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem4.Title = ini.ReadString("JumpList", "Item4Name", "")
            LaunchItem4.Arguments = """" & ini.ReadString("JumpList", "Item4Name", "") & """"
            Try
                LaunchItem4.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try

            MYjumpActions.AddJumpListItems(LaunchItem4)
        End If

        If ini.ReadString("JumpList", "Item5Name", "") <> "" Then
            LaunchItem5 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem5.Title = ini.ReadString("JumpList", "Item5Name", "")
            LaunchItem5.Arguments = """" & ini.ReadString("JumpList", "Item5Name", "") & """"
            Try
                LaunchItem5.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try

            MYjumpActions.AddJumpListItems(LaunchItem5)
        End If

        If ini.ReadString("JumpList", "Item6Name", "") <> "" Then
            LaunchItem6 = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem6.Title = ini.ReadString("JumpList", "Item6Name", "")
            LaunchItem6.Arguments = """" & ini.ReadString("JumpList", "Item6Name", "") & """"
            Try
                LaunchItem6.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try

            MYjumpActions.AddJumpListItems(LaunchItem6)
        End If

        ' The seventh item reuses LaunchItem. That variable is assigned again for the fixed task
        ' below, and each new JumpListLink is its own object.
        If ini.ReadString("JumpList", "Item7Name", "") <> "" Then
            LaunchItem = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            LaunchItem.Title = ini.ReadString("JumpList", "Item7Name", "")
            LaunchItem.Arguments = """" & ini.ReadString("JumpList", "Item7Name", "") & """"
            Try
                LaunchItem.IconReference = New IconReference(My.Application.Info.DirectoryPath & "\jl001.ico", 0)
            Catch ex As Exception

            End Try

            MYjumpActions.AddJumpListItems(LaunchItem)
        End If

        ' The activation task is always added and starts the program with the "actme" argument.
        LaunchItem = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
        LaunchItem.Title = "Aktivovat program"
        LaunchItem.Arguments = "actme"
        MYjumpTasks.AddJumpListItems(LaunchItem)

        'pridani kategorie
        MYjumplist.AddCustomCategories(MYjumpActions)
        MYjumplist.AddCustomCategories(MYjumpTasks)

        ' Nothing added above reaches the taskbar until Refresh commits the list.
        MYjumplist.Refresh()

    End Sub

    ''' <summary>
    ''' Builds a fresh list, clears old user tasks, then writes the items. On any failure the
    ''' startup timer is switched off so it cannot retry.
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

    Private Sub timZápisJumplistu_Tick(sender As System.Object, e As System.EventArgs) Handles timZápisJumplistu.Tick
        ' The timer is disabled before the work so the jump list is written only once per enable.
        timZápisJumplistu.Enabled = False
        zápisJumplistu()
    End Sub

    ''' <summary>
    ''' Only marks the settings as unsaved through the pink panel and the save button. The status
    ''' label text is left as it is.
    ''' </summary>
    Private Sub KryptonNumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles KryptonNumericUpDown1.ValueChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        btnSetSave.Visible = True
        Refresh()

    End Sub

    ''' <summary>
    ''' Saves the four general settings as the current control values and rebuilds the jump list
    ''' from the ini. Then it clears the unsaved marking.
    ''' </summary>
    Private Sub btnSetSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSetSave.Click

        ini.Write("General", "Opac", numOpacity.Value)
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbInTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)
        zápisJumplistu()

        KryptonLabel24.Text = "Stav nastavení: Změny uloženy"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
        btnSetSave.Visible = False
        Refresh()

    End Sub

    ''' <summary>
    ''' Applied to the window at once, so the effect shows before saving. The saved value is written
    ''' only by btnSetSave.
    ''' </summary>
    Private Sub chbOnTop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbOnTop.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()
        If chbOnTop.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Like the on-top option, the taskbar button changes at once, and only saving makes it
    ''' persist.
    ''' </summary>
    Private Sub chbInTask_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbInTask.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()
        If chbInTask.Checked = True Then
            Me.ShowInTaskbar = True
        Else
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' Not applied here. Form1_Deactivate reads the saved ini value, so the change has no effect
    ''' until it is saved.
    ''' </summary>
    Private Sub chbHideToSysTray_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbHideToSysTray.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Refresh()
    End Sub

    ''' <summary>
    ''' Restores the window from the tray. The ini string is converted to Boolean for the
    ''' comparison, and the default "True" means a missing key still puts the window back in the
    ''' taskbar.
    ''' </summary>
    Private Sub niNotify_Click(sender As System.Object, e As System.EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") = True Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Does the same as a single click.
    ''' </summary>
    Private Sub niNotify_DoubleClick(sender As System.Object, e As System.EventArgs) Handles niNotify.DoubleClick
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") = True Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Minimizing deactivates the form. It is hidden to the tray only when the saved HideToSysTray
    ''' value is True, and the default "False" keeps it on the taskbar when the key is missing.
    ''' </summary>
    Private Sub Form1_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        If Me.WindowState = FormWindowState.Minimized And ini.ReadString("General", "HideToSysTray", "False") = True Then
            niNotify.Visible = True
            Me.Hide()
            Me.ShowInTaskbar = False
        End If
    End Sub

    Private Sub numOpacity_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numOpacity.ValueChanged

        ' A value of 20 is skipped completely: nothing is marked and opacity is not changed.
        If numOpacity.Value <> 20 Then
            ' Compared with the saved value, or 100 if none is saved. The settings are marked
            ' unsaved only when the two differ, so returning to the saved value leaves the marking
            ' as it was.
            If ini.ReadString("General", "Opac", 100) <> numOpacity.Value Then
                panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
                btnSetSave.Visible = True
                Refresh()
            End If
            ' Opacity runs from 0 to 1, so a value of 85 gives 0.85. The new value is applied
            ' right away, before it is saved, and so is a return to the saved value.
            Me.Opacity = numOpacity.Value / 100
        End If
    End Sub

    Private Sub KryptonButton3_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton3.Click
        Try
            Process.Start("http://www.vendor-site.example")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the default mail program with the support address. If no program handles mailto, a
    ''' message says so.
    ''' </summary>
    Private Sub KryptonButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles KryptonButton2.Click

        Try
            Process.Start("mailto:support@vendor-site.example")
        Catch ex As Exception
            MsgBox("Nelze spustit asociovaný program pro příkaz ""mailto:""")
        End Try


    End Sub

    ''' <summary>
    ''' Shutdown, restart and log-off take no details. Each turns off both detail boxes and the open
    ''' and save buttons.
    ''' </summary>
    Private Sub btnAkceVypnout_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceVypnout.Click
        lblUpřesnění.Text = "Tato akce nemá žádné upřesnění"
        tbUpřesnění1.Enabled = False
        tbUpřesnění2.Enabled = False
        btnOpen.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub btnAkceRestart_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceRestart.Click
        lblUpřesnění.Text = "Tato akce nemá žádné upřesnění"
        tbUpřesnění1.Enabled = False
        tbUpřesnění2.Enabled = False
        btnOpen.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub btnAkceSpánek_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceSpánek.Click
        ' Sleep, hibernate and music need an activated program. Otherwise the user may jump to the
        ' activation tab, and the choice goes back to shutdown by checking its button and calling
        ' its handler directly. That handler ignores its arguments, so Nothing is safe to pass.
        If aktivováno = True Then
            lblUpřesnění.Text = "Tato akce nemá žádné upřesnění"
            tbUpřesnění1.Enabled = False
            tbUpřesnění2.Enabled = False
            btnOpen.Enabled = False
            btnSave.Enabled = False
        Else

            If MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." & vbNewLine & _
                          "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then XtraTabControl2.SelectedTabPage = TabActivation
            btnAkceVypnout.Checked = True
            btnAkceVypnout_Click_1(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnAkceHibernace_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceHibernace.Click
        If aktivováno = True Then
            lblUpřesnění.Text = "Tato akce nemá žádné upřesnění"
            tbUpřesnění1.Enabled = False
            tbUpřesnění2.Enabled = False
            btnOpen.Enabled = False
            btnSave.Enabled = False
        Else
            If MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." & vbNewLine & _
                          "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then XtraTabControl2.SelectedTabPage = TabActivation
            btnAkceVypnout.Checked = True
            btnAkceVypnout_Click_1(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnAkceOdhlásit_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceOdhlásit.Click
        lblUpřesnění.Text = "Tato akce nemá žádné upřesnění"
        tbUpřesnění1.Enabled = False
        tbUpřesnění2.Enabled = False
        btnOpen.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub btnAkceHudba_Click_1(sender As System.Object, e As System.EventArgs) Handles btnAkceHudba.Click
        If aktivováno = True Then
            ' The music action takes a file path, so only the first detail box and the open button
            ' are enabled.
            lblUpřesnění.Text = "Zadejte cestu k cílovému souboru. Stačí soubor přetáhnout do řádku pro upřesnění"
            tbUpřesnění1.Enabled = True
            tbUpřesnění2.Enabled = False
            btnOpen.Enabled = True
            btnSave.Enabled = False
        Else
            If MsgBox("Tuto funkci nelze použít, protože máte neaktivovaný program." & vbNewLine & _
                          "Chctete se dozvědět, jak zdarma program aktivovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then XtraTabControl2.SelectedTabPage = TabActivation
            btnAkceVypnout.Checked = True
            btnAkceVypnout_Click_1(Nothing, Nothing)
        End If
    End Sub

End Class
