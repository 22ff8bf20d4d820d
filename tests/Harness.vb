Imports System.Reflection
Imports System.Threading
Imports MaterialSkin.Controls
Imports 搞机工具箱

' Starts the program once, as its users start it: from its run folder, with the stand-ins in stubs/
' on PATH and the phone stand-in on its own state folder. Main is the program's default instance
' (the step dialogs write into it), shown on a UI thread of its own. Modal dialogs are answered by
' Answer (OK unless a test says otherwise) and recorded in Dialogs.
Public NotInheritable Class App
    Public Shared ReadOnly State As String = Path.Combine(Path.GetTempPath(), "adb-stub-tests-" & Process.GetCurrentProcess().Id)
    Public Shared ReadOnly Dialogs As New List(Of String)
    Public Shared Answer As Func(Of String, DialogResult) = Function(title) DialogResult.OK
    Private Shared _main As Main

    Public Shared ReadOnly Property Main As Main
        Get
            SyncLock Dialogs
                If _main Is Nothing Then Start()
            End SyncLock
            Return _main
        End Get
    End Property

    Private Shared Sub Start()
        Dim stubs = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(stubs, "stubs"))
            stubs = Path.GetDirectoryName(stubs.TrimEnd("/"c))
        Loop
        Environment.SetEnvironmentVariable("PATH", Path.Combine(stubs, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("ADB_STUB_STATE", State)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' The jobs write both beside the current folder and under Application.StartupPath, which in
        ' the test host is the host's own folder.
        For Each d In {"Log", "Script", "ApkExt", "Screenshots"}
            Directory.CreateDirectory(d)
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, d))
        Next
        ' Every setting at its default, whatever an earlier run saved (Reset keeps saved values under Mono).
        Dim settings = Global.搞机工具箱.My.MySettings.Default
        For Each p As Configuration.SettingsProperty In settings.Properties
            settings(p.Name) = ComponentModel.TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        Dim ready As New ManualResetEvent(False)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     _main = Global.搞机工具箱.My.MyProject.Forms.Main
                                     AddHandler _main.Shown, Sub() ready.Set()
                                     _main.Show()
                                 Catch ex As Exception
                                     failure = ex
                                     ready.Set()
                                 End Try
                                 Application.Run()
                             End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Dim answerer As New Thread(AddressOf AnswerDialogs) With {.IsBackground = True}
        answerer.Start()
        If Not ready.WaitOne(60000) OrElse failure IsNot Nothing Then Throw New Exception("The program did not start", failure)
    End Sub

    Private Shared Sub AnswerDialogs()
        Dim seen As New HashSet(Of Form)
        Do
            Thread.Sleep(50)
            Try
                For Each dlg In Application.OpenForms.OfType(Of MaterialDialog)().ToArray()
                    If dlg.Visible AndAlso seen.Add(dlg) Then
                        Dim text = dlg.Text & "|" & dlg.Controls.OfType(Of Label)().First().Text
                        SyncLock Dialogs
                            Dialogs.Add(text)
                        End SyncLock
                        Dim result = Answer(dlg.Text)
                        dlg.BeginInvoke(Sub() dlg.DialogResult = result)
                    End If
                Next
            Catch ex As InvalidOperationException
            End Try
        Loop
    End Sub

    ' Runs on the UI thread and waits for it.
    Public Shared Sub UI(action As Action)
        Main.Invoke(action)
    End Sub

    Public Shared Function UI(Of T)(f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    ' Raises a control's event as the user would, through its protected On… method.
    Public Shared Sub Raise(ctl As Control, name As String, Optional e As EventArgs = Nothing)
        Dim m = ctl.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic)
        UI(Sub() m.Invoke(ctl, {If(e, EventArgs.Empty)}))
    End Sub

    Public Shared Sub Click(ctl As Control)
        Raise(ctl, "Click")
    End Sub

    Public Shared Sub MouseUp(ctl As Control, button As MouseButtons)
        Raise(ctl, "MouseUp", New MouseEventArgs(button, 1, 0, 0, 0))
    End Sub

    Public Shared Sub ShowPage(index As Integer)
        UI(Sub() Main.MaterialTabControl1.SelectedIndex = index)
    End Sub

    Public Shared Function WaitFor(cond As Func(Of Boolean), Optional ms As Integer = 15000) As Boolean
        Dim until = Date.Now.AddMilliseconds(ms)
        Do Until Date.Now > until
            If UI(cond) Then Return True
            Thread.Sleep(50)
        Loop
        Return False
    End Function

    Public Shared Function DialogsSince(count As Integer) As String()
        SyncLock Dialogs
            Return Dialogs.Skip(count).ToArray()
        End SyncLock
    End Function
End Class

' The phone stand-in's state, read and set as a test needs it.
Public Module Phone
    Private ReadOnly json As New Web.Script.Serialization.JavaScriptSerializer With {.MaxJsonLength = Integer.MaxValue}

    Public ReadOnly Property Serial As String = "R5CT1234ABC"

    ' Runs an adb command as the program does, through cmd.exe.
    Public Function Adb(args As String) As String
        Dim started = App.Main ' puts the stand-ins on PATH
        Return runCmd.SC("adb " & args)
    End Function

    Public Function State() As Dictionary(Of String, Object)
        Adb("-s " & Serial & " shell true")
        Return json.Deserialize(Of Dictionary(Of String, Object))(File.ReadAllText(Path.Combine(App.State, "phone.json")))
    End Function

    Public Sub Edit(change As Action(Of Dictionary(Of String, Object)))
        Dim d = State()
        change(d)
        ' Written aside and renamed, so the program's own adb calls never read half a file.
        Dim file = Path.Combine(App.State, "phone.json")
        IO.File.WriteAllText(file & ".new", json.Serialize(d))
        IO.File.Replace(file & ".new", file, Nothing)
    End Sub

    ' A fresh phone, seeded on the next command (the program's own calls go on meanwhile).
    Public Sub Reset()
        For Each f In {"phone.json", "input.log", "opened.txt"}
            File.Delete(Path.Combine(App.State, f))
        Next
        Adb("devices")
    End Sub

    Public Function Lines(name As String) As String()
        Dim p = Path.Combine(App.State, name)
        Return If(File.Exists(p), File.ReadAllLines(p), {})
    End Function
End Module
