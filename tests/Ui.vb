''' <summary>
''' Starts Form1 as the program does (its Load and Shown run), pumps its messages so that its
''' timers tick, answers its message boxes and acts as the user on its controls.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Public Shared ReadOnly Folder As String = Gold_TimeOff.My.MyProject.Application.Info.DirectoryPath
    Public Shared ReadOnly CommandLog As String = IO.Path.Combine(Folder, "commands.log")
    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)
    ''' <summary>How the next Yes/No boxes are answered.</summary>
    Protected Answer As DialogResult = DialogResult.No
    Private ReadOnly forms As New List(Of Form)
    Private WithEvents closer As New Timer With {.Interval = 50, .Enabled = True}

    Protected Sub New()
        Environment.SetEnvironmentVariable("GTO_COMMAND_LOG", CommandLog)
        For Each name As String In {"Settings.ini", "Tasks.ini", "dwn.txt", "commands.log", CStr(Now.Month)}
            Dim path As String = IO.Path.Combine(Folder, name)
            If IO.File.Exists(path) Then IO.File.Delete(path)
            If IO.Directory.Exists(path) Then IO.Directory.Delete(path, True)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each form As Form In forms
            form.Dispose()
        Next
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each box As Form In New ArrayList(Application.OpenForms)
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                Dim buttons = box.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                box.DialogResult = If(CType(buttons, MessageBoxButtons) = MessageBoxButtons.YesNo, Answer, DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>A new Form1, shown; with unlocked, after the activation check's lock has run out.</summary>
    Protected Function Start(Optional unlocked As Boolean = True) As Gold_TimeOff.Form1
        Dim form As New Gold_TimeOff.Form1
        forms.Add(form)
        form.Show()
        Pump(300)
        If unlocked Then
            Assert.True(WaitFor(Function() form.Enabled, 30), "the form stays locked")
            Messages.Clear()
        End If
        Return form
    End Function

    ''' <summary>A new Form1 on its Home tab, once its background update download has ended.</summary>
    Protected Function StartUpdateCheck() As Gold_TimeOff.Form1
        Dim form = Start(unlocked:=False)
        form.XtraTabControl2.SelectedTabPage = form.TabHome
        Assert.True(WaitFor(Function() Not form.bgwActDateDown.IsBusy, 30))
        Return form
    End Function

    Protected Shared Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < until
    End Sub

    Protected Shared Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Return False
            Pump(20)
        Loop
        Return True
    End Function

    ''' <summary>Clicks a control the user can reach.</summary>
    Protected Shared Sub Click(control As Control)
        Assert.True(control.Enabled AndAlso control.Visible, control.Name & " cannot be clicked")
        Raise(control, GetType(Control), "OnClick")
        Pump(50)
    End Sub

    ''' <summary>Calls a protected event-raising method such as OnClick, as the toolkit does on input.</summary>
    Protected Shared Sub Raise(target As Object, declaringType As Type, onMethod As String, Optional args As EventArgs = Nothing)
        declaringType.GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    Protected Shared Sub Type(box As Control, text As String)
        Assert.True(box.Enabled, box.Name & " cannot be typed in")
        box.Text = text
        Pump(20)
    End Sub

    ''' <summary>Chooses an action, a condition and its fields, as the user does.</summary>
    Protected Shared Sub Plan(form As Gold_TimeOff.Form1, action As Control, condition As Control, ParamArray fields As String())
        Click(action)
        Click(condition)
        Dim boxes As Control() = If(condition Is form.rbTime, New Control() {form.tbČasČas, form.tbUpřesnění1}, New Control() {form.tbDatumDatum, form.tbDatumČas, form.tbUpřesnění1})
        For i As Integer = 0 To fields.Length - 1
            If boxes(i).Enabled Then Type(boxes(i), fields(i))
        Next
    End Sub

    ''' <summary>Writes a preset's section to the tasks file, as "Přidat" does: key, value, key, value…</summary>
    Protected Shared Sub SavePreset(name As String, ParamArray keysAndValues As Object())
        For i As Integer = 0 To keysAndValues.Length - 1 Step 2
            Ini("Tasks.ini").Write(name, CStr(keysAndValues(i)), keysAndValues(i + 1))
        Next
    End Sub

    Protected Shared Function Ini(name As String) As Gold_TimeOff.workIni.IniReader
        Return New Gold_TimeOff.workIni.IniReader(IO.Path.Combine(Folder, name))
    End Function

    Protected Shared Function LoggedCommands() As String
        Return If(IO.File.Exists(CommandLog), IO.File.ReadAllText(CommandLog), "")
    End Function
End Class
