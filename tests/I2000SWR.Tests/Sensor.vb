Imports System.Reflection
Imports I2000SWR

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as the program does, with its cfg file in a folder of its own and the sensor
''' stand-in on a serial port, and drives it.
''' </summary>
Public Module Sensor

    Private ReadOnly StubBuild As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "build"))

    ''' <summary>The texts of the message boxes that Pump closed.</summary>
    Public ReadOnly MessageBoxes As New List(Of String)

    ''' <summary>
    ''' Starts the sensor stand-in on the serial port link, as start.sh does.
    ''' </summary>
    Public Function StartSensor(ByVal link As String, Optional ByVal distance As Integer = 1524, Optional ByVal model As Integer = 0, Optional ByVal silent As Boolean = False) As Process
        Dim p = Process.Start(New ProcessStartInfo(Path.Combine(StubBuild, "serialsensor"), link & " " & distance & " 25 " & model & If(silent, " silent", "")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadLine()
        Return p
    End Function

    ''' <summary>Ends the stand-in with SIGTERM, on which it removes its link.</summary>
    Public Sub StopSensor(ByVal p As Process)
        Process.Start("kill", CStr(p.Id)).WaitForExit()
        p.WaitForExit()
    End Sub

    ''' <summary>
    ''' Writes the cfg lines (when given) into a new UserProfile folder, then creates and shows
    ''' Form1, which runs Form1_Load. Module1 starts as in a new process.
    ''' </summary>
    Public Function StartForm(ByRef profile As String, ByVal ParamArray cfg() As String) As Form1
        profile = Path.Combine(Path.GetTempPath(), "i2000swr-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(profile)
        If cfg.Length > 0 Then File.WriteAllLines(Path.Combine(profile, "I2000SWR.cfg"), cfg)
        Environment.SetEnvironmentVariable("UserProfile", profile)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        commerror = 0 : CheckData = 0 : IruModel = 0 : TempCF = 0 : commtest = 0 : SendFlg = 0 : RecFlg = 0
        Array.Clear(recgood, 0, recgood.Length)
        Array.Clear(parm, 0, parm.Length)
        Array.Clear(CommData, 0, CommData.Length)
        MessageBoxes.Clear()
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            AddHandler closer.Tick, AddressOf CloseMessageBoxes
        End If
        closer.Start()
        Dim f As New Form1()
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>
    ''' Starts Form1 on the serial port link (USB off) and waits until it has received the
    ''' parameters by itself.
    ''' </summary>
    Public Function StartOnPort(ByVal link As String, Optional ByVal engTest As String = "0") As Form1
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", PortIndex(link), engTest, "565", "583")
        Assert.True(WaitFor(Function() f.checkrec() = 0, 20000), "no parameters received")
        Return f
    End Function

    ''' <summary>
    ''' Lets the form's timer and events run for ms milliseconds.
    ''' </summary>
    Public Sub Pump(ByVal ms As Integer)
        WaitFor(Function() False, ms)
    End Sub

    Public Function WaitFor(ByVal condition As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < until
        Return False
    End Function

    ' A message box runs its own loop; this timer's ticks go on in it and close the box.
    Private closer As Timer

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
            ' Mono's message box draws its text itself and keeps it in a field.
            Dim texts = box.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(box)))
            MessageBoxes.Add(String.Join(" ", texts) & " " & box.Text)
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' Clicks or double-clicks a control that has no PerformClick, such as a label.
    ''' </summary>
    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick")
    End Sub

    Public Sub DoubleClick(ByVal c As Control)
        Raise(c, "OnDoubleClick")
    End Sub

    Private Sub Raise(ByVal c As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The port list index of a serial port link, as the cfg file keeps it.</summary>
    Public Function PortIndex(ByVal link As String) As String
        Return CStr(Array.IndexOf(IO.Ports.SerialPort.GetPortNames(), link))
    End Function

End Module
