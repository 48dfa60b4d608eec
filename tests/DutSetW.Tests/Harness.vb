''' <summary>
''' Runs DutSetW as the program does: Form1 on its own UI thread with a message loop, and the
''' device stand-in (stubs/Device) on a socat pty pair and UDP. Tests act on the UI thread through
''' Ui and wait for the command queue with WaitIdle. Message boxes are answered Yes/OK and their
''' texts kept in Messages.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>All tests share the one Form1 and stand-in; the stand-in is stopped after the last.</summary>
<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppCollection), IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        StopDevice()
    End Sub
End Class

Friend Module Harness
    Public MainForm As Form1
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly DeviceLines As New List(Of String)
    Public SerialPath As String
    Public ReadOnly DevicePort As Integer = 11000
    Private Device As Diagnostics.Process
    Private Socat As Diagnostics.Process
    Private Runs As Integer

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(New ThreadStart(Sub()
                                 MainForm = Forms.Form1
                                 AddHandler MainForm.Shown, Sub() ready.Set()
                                 Dim answer As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                 AddHandler answer.Tick, AddressOf AnswerDialogs
                                 Windows.Forms.Application.Run(MainForm)
                             End Sub))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Clicks Yes or OK on any open message box and keeps its text.</summary>
    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            SyncLock Messages
                Messages.Add(CStr(text.GetValue(f)))
            End SyncLock
            ' Mono puts Yes or OK first.
            f.Controls.OfType(Of Button)().First().PerformClick()
        Next
    End Sub

    Public Function Ui(Of T)(ByVal f As Func(Of T)) As T
        If MainForm Is Nothing Then Start()
        Return CType(MainForm.Invoke(f), T)
    End Function

    Public Sub Ui(ByVal a As Action)
        If MainForm Is Nothing Then Start()
        MainForm.Invoke(a)
    End Sub

    ''' <summary>Runs a click that may open a modal dialog without waiting for it.</summary>
    Public Sub UiAsync(ByVal a As Action)
        MainForm.BeginInvoke(a)
    End Sub

    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 15) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            If Ui(condition) Then Return True
            Thread.Sleep(50)
        Loop While DateTime.Now < until
        Return False
    End Function

    ''' <summary>Waits until the queue is empty and no reply is awaited.</summary>
    Public Sub WaitIdle(Optional ByVal seconds As Integer = 15)
        Thread.Sleep(100)
        Assert.True(WaitFor(Function() g_CommVar.ControlVar = 0 And MainForm.Timer1.Enabled And Not MainForm.Timer2.Enabled, seconds), "queue did not run empty")
    End Sub

    ''' <summary>Chooses the link: 0 serial, 1 Ethernet; starts the stand-in if it is not running.</summary>
    Public Sub UseLink(ByVal link As Integer)
        If Device Is Nothing OrElse Device.HasExited Then StartDevice()
        Ui(Sub()
               MainForm.Enabled = True
               MainForm.optComm(link).Checked = True
           End Sub)
    End Sub

    Public Sub StartDevice()
        StopDevice()
        Runs += 1
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "dutsetw-" & Diagnostics.Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(dir)
        SerialPath = IO.Path.Combine(dir, "app" & Runs)
        Dim devicePath = IO.Path.Combine(dir, "dev" & Runs)
        Socat = Diagnostics.Process.Start("socat", "pty,raw,echo=0,link=" & SerialPath & " pty,raw,echo=0,link=" & devicePath)
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until IO.File.Exists(SerialPath) And IO.File.Exists(devicePath) Or DateTime.Now > until
            Thread.Sleep(50)
        Loop
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Device.exe") & """ --serial " & devicePath & " --udp " & DevicePort)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Device = Diagnostics.Process.Start(start)
        Device.StandardOutput.ReadLine()
        Dim drain As New Thread(New ThreadStart(Sub()
                                    Dim p = Device
                                    Dim line = p.StandardOutput.ReadLine()
                                    While line IsNot Nothing
                                        SyncLock DeviceLines
                                            DeviceLines.Add(line)
                                        End SyncLock
                                        line = p.StandardOutput.ReadLine()
                                    End While
                                End Sub))
        drain.IsBackground = True
        drain.Start()
        Ui(Sub()
               MainForm.txtCommPort.Text = SerialPath
               MainForm.txtPort.Text = CStr(DevicePort)
           End Sub)
    End Sub

    Public Sub StopDevice()
        For Each p In {Device, Socat}
            If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill() : p.WaitForExit()
        Next
    End Sub

    ''' <summary>The text boxes of a window, depth first, with the names the designer gave them.</summary>
    Public Function TextBoxes(ByVal parent As Control) As List(Of TextBox)
        Dim found As New List(Of TextBox)
        For Each c As Control In parent.Controls
            If TypeOf c Is TextBox Then found.Add(c)
            found.AddRange(TextBoxes(c))
        Next
        Return found
    End Function

    Public Function Texts(ByVal boxes As IEnumerable(Of TextBox)) As String()
        Return Ui(Function() boxes.Select(Function(b) b.Text).ToArray())
    End Function

    ''' <summary>Clicks a button and waits until the queue has run empty.</summary>
    Public Sub Run(ByVal button As Button)
        Ui(Sub() button.PerformClick())
        WaitIdle()
    End Sub

    ''' <summary>The lines appended to DUT7000ErrorLog.ini since the given count.</summary>
    Public Function LogLines() As String()
        If Not IO.File.Exists("DUT7000ErrorLog.ini") Then Return New String() {}
        Return IO.File.ReadAllLines("DUT7000ErrorLog.ini", Text.Encoding.Default)
    End Function
End Module
