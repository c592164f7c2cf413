Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as the program does, with its cfg file in a folder of its own, and drives it.
''' </summary>
Public Module Sensor

    ''' <summary>
    ''' Writes the cfg lines (when given) into a new UserProfile folder, then creates and shows
    ''' Form1, which runs Form1_Load.
    ''' </summary>
    Public Function StartForm(ByRef profile As String, ByVal ParamArray cfg() As String) As I2000SWR.Form1
        profile = Path.Combine(Path.GetTempPath(), "i2000swr-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(profile)
        If cfg.Length > 0 Then File.WriteAllLines(Path.Combine(profile, "I2000SWR.cfg"), cfg)
        Environment.SetEnvironmentVariable("UserProfile", profile)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim f As New I2000SWR.Form1()
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>
    ''' Lets the form's timer and events run for ms milliseconds.
    ''' </summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Clicks a control that has no PerformClick, such as a label.
    ''' </summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

End Module
