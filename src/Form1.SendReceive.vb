' Builds the device's configuration from the form's text boxes, sends it over USB or the serial
' port, and asks the device to report its settings back. send1 turns each setting into a command
' code plus two data bytes, held in the shared mode array, and writes every pair twice. Receive1
' stops Timer1, sends its request commands, then re-requests up to three times while checkrec
' still finds empty setting boxes. Receive_Click sends nothing itself; it only clears the form and
' sets RecFlg and timerdelay for other code to act on.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub send1()
        ' comData uses only even indices, each holding the command code for the mode byte pair
        ' that starts at the same index.
        Dim comData(60) As Integer
        On Error GoTo errorhandler
        units = Val(TB_Units.Text)
        Dim d As Double = Val(TB_MaxDist.Text)
        ' Distance settings pass through unittocount with the current units and IruModel before
        ' clamping; TB_4mACal, TB_20mACal and TB_Multiplier skip this conversion.
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        Dim c As Integer = CInt(d)
        ' A 16-bit value is split high byte first: c = 1000 gives mode(0) = 3 and mode(1) = 1000 -
        ' 768 = 232.
        mode(0) = c \ 256
        mode(1) = c - (mode(0) * 256)
        comData(0) = 2
        ' Single-byte settings are limited by CheckNumFF and put in the even slot, with the odd
        ' slot fixed at 0.
        c = Val(TB_Units.Text) : c = CheckNumFF(c) : mode(2) = c : mode(3) = 0
        comData(2) = 38
        d = Val(TB_Blanking.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(4) = c \ 256
        mode(5) = c - (mode(4) * 256)
        comData(4) = 14
        c = Val(TB_Sensitivity.Text) : c = CheckNumFF(c) : mode(6) = c : mode(7) = 0
        comData(6) = 12
        d = Val(TB_4mACal.Text)
        d = CheckNum(d)
        c = CInt(d)
        mode(8) = c \ 256
        mode(9) = c - (mode(8) * 256)
        comData(8) = 40
        c = Val(TB_Pulses.Text) : c = CheckNumFF(c) : mode(10) = c : mode(11) = 0
        comData(10) = 10
        c = Val(TB_GainC.Text) : c = CheckNumFF(c) : mode(12) = c : mode(13) = 0
        comData(12) = 4
        c = Val(TB_Average.Text) : c = CheckNumFF(c) : mode(14) = c : mode(15) = 0
        comData(14) = 32
        d = Val(TB_Window.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(16) = c \ 256
        mode(17) = c - (mode(16) * 256)
        comData(16) = 28
        c = Val(TB_OOR.Text) : c = CheckNumFF(c) : mode(18) = c : mode(19) = 0
        comData(18) = 30
        c = Val(TB_SampleRate.Text) : c = CheckNumFF(c) : mode(20) = c : mode(21) = 0
        comData(20) = 34
        c = Val(TB_SampleRate.Text) : c = CheckNumFF(c) : mode(22) = c : mode(23) = 0
        comData(22) = 34
        d = Val(TB_Multiplier.Text)
        ' The multiplier is scaled by 1000 before splitting, so 1.5 becomes 1500, sent as bytes 5
        ' and 220.
        d = d * 1000
        d = CheckNum(d)
        c = CInt(d)
        mode(24) = c \ 256
        mode(25) = c - (mode(24) * 256)
        comData(24) = 16
        d = Val(TB_Offset.Text)
        d = unittocount(d, units, IruModel)
        ' After unit conversion, 11250 is added to the offset, so an offset of 0 is sent as 11250
        ' (bytes 43 and 242).
        d = d + 11250
        d = CheckNum(d)
        c = CInt(d)
        mode(26) = c \ 256
        mode(27) = c - (mode(26) * 256)
        comData(26) = 26
        c = Val(TB_TempComp.Text) : c = CheckNumFF(c) : mode(28) = c : mode(29) = 0
        comData(28) = 24
        d = Val(TB_20mACal.Text)
        d = CheckNum(d)
        c = CInt(d)
        mode(30) = c \ 256
        mode(31) = c - (mode(30) * 256)
        comData(30) = 42
        d = Val(TB_4mASetP.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(32) = c \ 256
        mode(33) = c - (mode(32) * 256)
        comData(32) = 18
        d = Val(TB_20mASetP.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(34) = c \ 256
        mode(35) = c - (mode(34) * 256)
        comData(34) = 20
        c = Val(TB_SetNoise.Text) : c = CheckNumFF(c) : mode(36) = c : mode(37) = 0
        comData(36) = 48
        c = Val(TB_SetNoise.Text) : c = CheckNumFF(c) : mode(38) = c : mode(39) = 0
        comData(38) = 48
        d = Val(TB_Trip1Dist.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(40) = c \ 256
        mode(41) = c - (mode(40) * 256)
        comData(40) = 50
        d = Val(TB_Trip1Wind.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(42) = c \ 256
        mode(43) = c - (mode(42) * 256)
        comData(42) = 52
        c = Val(TB_Trip1Type.Text) : c = CheckNumFF(c) : mode(44) = c : mode(45) = 0
        comData(44) = 54
        d = Val(TB_Trip2Dist.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(46) = c \ 256
        mode(47) = c - (mode(46) * 256)
        comData(46) = 56
        d = Val(TB_Trip2Wind.Text)
        d = unittocount(d, units, IruModel)
        d = CheckNum(d)
        c = CInt(d)
        mode(48) = c \ 256
        mode(49) = c - (mode(48) * 256)
        comData(48) = 58
        c = Val(TB_Trip2Type.Text) : c = CheckNumFF(c) : mode(50) = c : mode(51) = 0
        comData(50) = 60

        c = Val(TB_Sens_Trip.Text) : c = CheckNumFF(c) : mode(52) = c : mode(53) = 0
        comData(52) = 22


        ' Timer state and the flags are set before sending. DistFlag is cleared again after each
        ' write and once more at the end.
        timerdelay = 20
        Timer1.Enabled = True
        DistFlag = 0
        CheckData = 100

        ' Values are capped only from above. A high byte over 255 becomes 255 instead of wrapping.
        ' A negative value is not changed, so CByte fails on it and the error handler runs.
        For i As Integer = 0 To 58
            If mode(i) > 255 Then mode(i) = 255
        Next

        If CBX_USB.Checked Then
            ' The loop covers 27 pairs (indices 0 to 52). Each pair is one WriteSerial call
            ' followed by a 60 ms pause, and the whole block is sent a second time.
            For i As Integer = 0 To 52 Step 2
                WriteSerial(0, CByte(comData(i)), CByte(mode(i)), CByte(mode(i + 1)))
                DelayMilSec(60)
                DistFlag = 0
            Next
            For i As Integer = 0 To 52 Step 2
                WriteSerial(0, CByte(comData(i)), CByte(mode(i)), CByte(mode(i + 1)))
                DelayMilSec(60)
                DistFlag = 0
            Next
        Else
            If comOpen = True Then
                Dim comPort(180) As Byte
                Dim comPortIndex As Integer = 0
                ' Each pair becomes a 6-byte frame: fixed start byte 170, a 0, the command, the
                ' high and low data bytes, and fixed end byte 85. The 27 frames take 162 of the
                ' 181 buffer bytes.
                For i As Integer = 0 To 52 Step 2
                    comPort(comPortIndex) = 170
                    comPort(comPortIndex + 1) = 0
                    comPort(comPortIndex + 2) = comData(i)
                    comPort(comPortIndex + 3) = mode(i)
                    comPort(comPortIndex + 4) = mode(i + 1)
                    comPort(comPortIndex + 5) = 85
                    comPortIndex = comPortIndex + 6
                Next
                ' The frames are written one byte at a time with 1 ms gaps. There is a 1 second
                ' pause, then the whole buffer is written again.
                For i As Integer = 0 To comPortIndex - 1
                    SerialPort1.Write(comPort, i, 1)
                    DelayMilSec(1)
                Next
                DelayMilSec(1000)
                For i As Integer = 0 To comPortIndex - 1
                    SerialPort1.Write(comPort, i, 1)
                    DelayMilSec(1)
                Next

            End If
        End If

        ' The 1.2 s wait comes before RecFlg is set to 10 and the screen is reset, so the device
        ' has time after the last write.
        DelayMilSec(1200)
        DistFlag = 0
        RecFlg = 10
        clearall()
        green1()
        scnColor = 8
        Exit Sub
' Any runtime error above lands here; an overflow in CInt or CByte (error 6) is a number too large,
' any other error shows its own text. The rest of the sub is skipped, so the remaining sends and
' the state reset at the end do not happen.
errorhandler:
        MsgBox(IIf(Err.Number = 6, " Number to Large", Err.Description), vbOKOnly, "Error")

    End Sub

    ''' <summary>
    ''' Sends its request commands once. While checkrec reports an empty setting box, it makes up to
    ''' three passes that request every odd index still marked 0 in recgood.
    ''' </summary>
    Public Sub Receive1()

        Dim cnt As Integer
        ' Timer1 stays off while requests are sent and is switched back on only at the end.
        Timer1.Enabled = False

        For cnt = 1 To 59
            recgood(cnt) = 0
        Next
        ' These odd indices are marked as already received, so no pass requests them. recgood(60)
        ' is cleared separately because the loop above stops at 59.
        recgood(5) = 1
        recgood(7) = 1
        recgood(35) = 1 'units
        recgood(43) = 1 'trip 1 type
        recgood(45) = 1 'trip 1 dist
        recgood(60) = 0

        Dim m As Integer = 120

        DelayMilSec(300)

        If CBX_USB.Checked Then
            ' The USB path sends &H25 twice. It then requests each odd index from 1 to 59 that is
            ' still 0 in recgood, waiting m = 120 ms after each request.
            WriteSerial(0, &H25, 0, 0)
            DelayMilSec(m)
            WriteSerial(0, &H25, 0, 0)
            DelayMilSec(m)
            For cnt = 1 To 59 Step 2
                If recgood(cnt) = 0 Then
                    WriteSerial(0, CByte(cnt), 0, 0)
                    DelayMilSec(m)
                    RTB_SENT.Text &= "C=" & cnt & vbNewLine

                End If
            Next
            ' When the loop finishes, cnt is 61, so this sends one extra request with command 61.
            WriteSerial(0, CByte(cnt), 0, 0)
            RTB_SENT.Text &= "C=" & cnt & vbNewLine
        Else

            ' The serial path uses 10 ms gaps. Instead of requesting each index, it sends &H25
            ' twice and then &H65, with timerdelay set to 1.
            m = 10
            WriteSerial(0, &H25, 0, 0)
            DelayMilSec(m)
            WriteSerial(0, &H25, 0, 0)
            DelayMilSec(m)

            timerdelay = 1
            WriteSerial(0, &H65, 0, 0)

        End If

        ' The retry passes use the delay m chosen above, 120 ms for USB or 10 ms for serial. Each
        ' nested pass runs only if checkrec still returns 1 after the previous one.
        If checkrec() = 1 Then
            For cnt = 1 To 59 Step 2
                If recgood(cnt) = 0 Then
                    WriteSerial(0, CByte(cnt), 0, 0)
                    DelayMilSec(m)
                    RTB_SENT.Text &= "C=" & cnt & vbNewLine
                End If
            Next

            If checkrec() = 1 Then
                For cnt = 1 To 59 Step 2
                    If recgood(cnt) = 0 Then
                        WriteSerial(0, CByte(cnt), 0, 0)
                        DelayMilSec(m)
                        RTB_SENT.Text &= "C=" & cnt & vbNewLine
                    End If
                Next

                If checkrec() = 1 Then
                    For cnt = 1 To 59 Step 2
                        If recgood(cnt) = 0 Then
                            WriteSerial(0, CByte(cnt), 0, 0)
                            DelayMilSec(m)
                            RTB_SENT.Text &= "C=" & cnt & vbNewLine
                        End If
                    Next
                End If
            End If
        End If

        ' Whether or not every field has arrived, the timer is resumed, B_Send is re-enabled and
        ' iru is called.
        Timer1.Enabled = True
        blue1()
        B_Send.Enabled = True
        TB_Message.Text = ""
        iru()
    End Sub
    Private Sub Receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Receive.Click
        clearall()
        RTB_Rec.Text = ""
        RecFlg = 2
        timerdelay = numdelay

    End Sub


    ''' <summary>
    ''' Returns 1 if any checked setting box is empty, or if TB_Units reads exactly "0"; otherwise
    ''' it returns 0. It is declared without a type, so the result is an Object, which Receive1
    ''' compares with 1.
    ''' </summary>
    Function checkrec()
        Dim va As Integer = 0
        If TB_Units.Text = "0" Then va = 1
        If TB_Blanking.Text = "" Then va = 1
        If TB_Sensitivity.Text = "" Then va = 1
        If TB_Pulses.Text = "" Then va = 1
        If TB_GainC.Text = "" Then va = 1
        If TB_Average.Text = "" Then va = 1
        If TB_Window.Text = "" Then va = 1
        If TB_OOR.Text = "" Then va = 1
        If TB_SampleRate.Text = "" Then va = 1
        If TB_Multiplier.Text = "" Then va = 1
        If TB_Offset.Text = "" Then va = 1
        If TB_TempComp.Text = "" Then va = 1
        If TB_Sens_Trip.Text = "" Then va = 1
        If TB_4mASetP.Text = "" Then va = 1
        If TB_20mASetP.Text = "" Then va = 1
        If TB_4mACal.Text = "" Then va = 1
        If TB_20mACal.Text = "" Then va = 1
        If TB_MaxDist.Text = "" Then va = 1
        If TB_SetNoise.Text = "" Then va = 1
        If TB_Trip1Dist.Text = "" Then va = 1
        If TB_Trip1Wind.Text = "" Then va = 1
        If TB_Trip1Type.Text = "" Then va = 1
        If TB_Trip2Dist.Text = "" Then va = 1
        If TB_Trip2Wind.Text = "" Then va = 1
        If TB_Trip2Type.Text = "" Then va = 1



        Return va
    End Function

End Class
