''' <summary>
''' Values shared by every part of Form1, and the routines that turn the sensor's reply frames and
''' counts into what the form shows.
''' </summary>
Public Module Module1

    Public startup, startunit, units, timerdelay, numdelay, scnColor, SendFlg, RecFlg, DistFlag As Integer
    Public CommPoint, Bytenumber, BytesRead, OEMC, usberror, commerror, CheckData, IruModel As Integer
    Public distcolor, TempCF, resetdone, commtest, commtestc As Integer
    Public comOpen As Boolean
    Public distancea As Double
    Public UserPath, cfgfile, EngTest, modestring, Meldepuffer As String
    ' The product database file; the setting I2000SWConnectionString names the same file.
    Public DatabaseLoc As String = "I2000SW.db"

    ' Holds all that arrives between two reads: the answers of several queued sends and a receive-all.
    Public CommData(4095) As Byte
    Public moderec(6) As Integer
    Public mode(59) As Integer
    Public recgood(63) As Integer
    Public parm(63) As String

    ' One count of the sensor is one millimetre.
    Public Const MmPerFoot As Double = 304.8
    Private Const MmPerInch As Double = 25.4

    ''' <summary>
    ''' Waits ms milliseconds and holds the calling thread, the UI included.
    ''' </summary>
    Public Sub DelayMilSec(ByVal ms As Integer)
        If ms > 0 Then Threading.Thread.Sleep(ms)
    End Sub

    ''' <summary>
    ''' Takes the first reply frame (170, address, code, high, low, extra, 85) out of CommData into
    ''' moderec. Returns 1 when a frame was found, 0 when none was.
    ''' </summary>
    Public Function GetData() As Integer
        For i As Integer = 0 To CommData.Length - 7
            If CommData(i) = 170 And CommData(i + 6) = 85 Then
                For k As Integer = 0 To 6
                    moderec(k) = CommData(i + k)
                    CommData(i + k) = 0
                Next
                Return 1
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Shows a count in the chosen unit: 2 inches and 3 millimetres; any other code is feet.
    ''' </summary>
    Public Function counttounit(ByVal count As Double, ByVal units As Integer, ByVal model As Integer) As String
        Select Case units
            Case 2
                Return Format(count / MmPerInch, "0.00")
            Case 3
                Return Format(count, "0")
            Case Else
                Return Format(count / MmPerFoot, "0.00")
        End Select
    End Function

    ''' <summary>
    ''' The inverse of counttounit: a value in the chosen unit as a count.
    ''' </summary>
    Public Function unittocount(ByVal value As Double, ByVal units As Integer, ByVal model As Integer) As Double
        Select Case units
            Case 2
                Return value * MmPerInch
            Case 3
                Return value
            Case Else
                Return value * MmPerFoot
        End Select
    End Function

    ''' <summary>
    ''' Keeps a two-byte count within 0 to 65535.
    ''' </summary>
    Public Function CheckNum(ByVal value As Double) As Double
        If value < 0 Then Return 0
        If value > 65535 Then Return 65535
        Return value
    End Function

    ''' <summary>
    ''' Keeps a one-byte setting within 0 to 255.
    ''' </summary>
    Public Function CheckNumFF(ByVal value As Integer) As Integer
        If value < 0 Then Return 0
        If value > 255 Then Return 255
        Return value
    End Function

End Module
