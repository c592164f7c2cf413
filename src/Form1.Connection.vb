Imports System.IO.Ports
Imports I2000SWR.Module1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UserPath = Environment.GetEnvironmentVariable("UserProfile")
        cfgfile = UserPath & "\I2000SWR.cfg" ' this is a file for configuration data of this program
        Dim usb As String
        Dim comportnumber As String
        Dim iHeight As Integer
        Dim iWidth As Integer

        Me.Size = New Size(578, 565)  ' reduce size of the form
        ' Following determines the com (RS-232) port for the converter

        TB_DistanceBig.Location = New Drawing.Point(0, 205)
        P_Wiring.Location = New Drawing.Point(12, 25)
        P_QuickStart.Location = New Drawing.Point(12, 25)
        CB_ENG_Model.SelectedIndex = 0

        CB_CommPort.Items.Clear()            ' clear the combo box

        CB_CommPort.Items.AddRange(SerialPort.GetPortNames) 'fill the combo box

        Try

            ' The file holds five lines in this order: USB flag, port index, EngTest, height,
            ' width. savecfg must write the same order, because a line that fails to convert
            ' throws and rewrites the file with defaults.
            FileOpen(1, cfgfile, OpenMode.Input)
            usb = LineInput(1)
            comportnumber = LineInput(1)
            EngTest = LineInput(1)

            iHeight = LineInput(1)
            iWidth = LineInput(1)

            FileClose(1)

            CBX_USB.Checked = usb
            ' Setting SelectedIndex raises SelectedIndexChanged, which opens the port before loading
            ' finishes; it saves the config only after loading, so the saved size stays. A saved
            ' index past the current port list throws here and sends the whole file to the
            ' defaults below.
            CB_CommPort.SelectedIndex = comportnumber

        Catch ex As Exception
            usb = CBX_USB.Checked
            comportnumber = CB_CommPort.SelectedIndex
            iHeight = 565
            iWidth = 583
            ' Any failure while reading, including a bad port index, also resets EngTest to "0",
            ' so the Eng or Test views are lost until the file is edited again.
            EngTest = "0"

            ' The failed read may have left file number 1 open, so it is closed before file 2
            ' rewrites the same path.
            FileClose(1)
            FileOpen(2, cfgfile, OpenMode.Output)
            PrintLine(2, usb)
            PrintLine(2, comportnumber)
            PrintLine(2, EngTest)
            PrintLine(2, iHeight)
            PrintLine(2, iWidth)
            FileClose(2)
        End Try

        FileClose(1)
        FileClose(2)

        If EngTest = "Eng" Then
            Me.Size = New Size(1307, 1004)  ' change size of the form
            B_BigDist.Visible = True
            P_Eng.Visible = True
            P_Test.Visible = True
            P_TXRX.Visible = True

        ElseIf EngTest = "Test" Then
            Me.Size = New Size(800, 565)  ' change size of the form
            B_BigDist.Visible = True
            P_Test.Visible = True

        Else
            ' Only the normal view uses the saved size; Eng and Test always use fixed sizes.
            Me.Size = New Size(iWidth, iHeight)  ' change size of the form

        End If

        '======================================================================== 
        'Database
        '======================================================================== 
        If EngTest = "Eng" Or EngTest = "Test" Then
            Try
                ' The product data is loaded only for Eng and Test. A failed load is ignored so
                ' the tool still runs without the database.
                Me.Product_QueryTableAdapter.Fill(Me.I2000SWDataSet.Product_Query)
            Catch ex As Exception
            End Try
        End If
        '======================================================================== 
        'Database
        '======================================================================== 


        startup = 1234
        units = 1
        startunit = 2                                   ' used to start unit on eng/test only
        Timer1.Interval = 350                           ' was 250  - set main timer interval
        Timer1.Enabled = True                           ' set the main timer to on 
        timerdelay = 0
        numdelay = 4
    End Sub
    Private Sub savecfg()
        Dim iHeight As Integer
        Dim iWidth As Integer
        Dim usb As String
        Dim comportnumber As String

        ' The fixed file numbers 1 and 2 are closed first so FileOpen cannot fail on a number left
        ' open. Output mode replaces the whole file.
        FileClose(1)
        FileClose(2)

        iHeight = Me.Size.Height
        iWidth = Me.Size.Width

        ' The Boolean is stored as its text, and Form1_Load converts it back when setting Checked.
        usb = CBX_USB.Checked
        comportnumber = CB_CommPort.SelectedIndex

        FileClose(2)
        FileClose(1)

        FileOpen(2, cfgfile, OpenMode.Output)
        PrintLine(2, usb)
        PrintLine(2, comportnumber)
        PrintLine(2, EngTest)
        PrintLine(2, iHeight)
        PrintLine(2, iWidth)
        FileClose(2)

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Main line that checks the global variables for action
        If startup = 1234 Then
            ' The startup value of 1234 makes the port open on the first tick rather than during
            ' Load. A value of 1 also lets the USB check box save the config.
            startup = 1
            Call usbcomm() 'find com port and start process
            RecFlg = 0
        End If

        TimeTextBox.Text = Format(Now, "Long Time")     ' display time
        DateTextBox.Text = Format(Now, "Long Date")     ' display date

        If scnColor > 0 Then                            ' check screen colors timing variable
            scnColor = scnColor - 1                     ' decrement screen timer variable
            If scnColor = 0 Then Call white1()          ' if screen timer variable = 0 execute the white screen label
        End If                                          ' if screen timer variable > 0 keep to red screen color

        ' SendFlg and RecFlg are countdowns. A value of n fires the action n ticks later, so
        ' RecFlg = 4 receives after about 1.4 s at 350 ms.
        If SendFlg > 0 Then                             ' check send flag variable
            SendFlg = SendFlg - 1                       ' decrement send flag variable
            If SendFlg = 0 Then
                TB_Message.Text = "Sending all data!!"  ' At zero tell send all data to the unit
                Me.Refresh()
                Call send1()
            End If
        End If

        If RecFlg > 0 Then                              ' check receive flag variable
            RecFlg = RecFlg - 1                         ' decrement receive flag
            If RecFlg = 0 Then
                TB_Message.Text = "Receiving all data!!"
                Me.Refresh()
                Call clearall()         ' for the first receive clear all boxes
                Call Receive1()                         ' also gets measuring mode mode changed to long.
                RecFlg = 0                              ' go and receive all data from the unit
            End If
        End If

        ' Both startunit steps can run in the same tick, so iru runs once, after any pending
        ' receive finishes.
        If startunit = 2 And RecFlg = 0 Then            ' turn on the measuring mode (short or long) Used with the CB_ENG_MODEL
            startunit = 1                               ' Used for the Dist buttons
            ' An empty units box gives 1; a non-numeric one makes CInt throw.
            If TB_Units.Text = "" Then units = 1 Else units = CInt(TB_Units.Text)
        End If

        If startunit = 1 And RecFlg = 0 Then            ' this code does the short or long mode. Engineer/Test only.
            startunit = 0
            Call iru()

        End If

        ' Every other flag for the main timer goes up
        If timerdelay = 0 Then
            ' DistFlag cycles 1, 2, 0, so each three polling ticks send 45, 44, 44. That is two
            ' big-distance requests for each small one.
            DistFlag = DistFlag + 1
            If DistFlag > 2 Then DistFlag = 0  ' Distance calculates at 0 or 2

            If DistFlag = 2 Or DistFlag = 0 Then
                WriteSerial(0, 44, 0, 0)        ' 44 is the command for the big distance
            End If

            If DistFlag = 1 Then
                WriteSerial(0, 45, 0, 0)        ' 45 is the request for the small distance
            End If

        End If


        ' The transmit/receive flag is updated every loop default = 4
        timerdelay = timerdelay - 1
        If timerdelay < 0 Then timerdelay = 0


    End Sub
    Public Sub WriteSerial(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte)
        ' Write first 4 bytes to uart, at b1 get data back

        Dim tempdelay As Integer
        ' Only the USB path waits this long. Val gives 0 for an empty or non-numeric delay box.
        tempdelay = Val(TB_Delay.Text)


        'Sends data to I2000SW for 'Transmit' section of the RX/TX test area
        modestring = CStr(b1) & " " & CStr(b2) & " " & CStr(b3) & " " & CStr(b4)
        If CBX_USB.Checked = True Then 'USB protocol
            If Not myDeviceDetected Then Exit Sub

            CommPoint = 0
            SendForParm(b1, b2, b3, b4)
            Module1.DelayMilSec(10)
            GetInReportData()


            ' Command 101 performs six more exchanges, in the order b2, 0, 0, b2, 0, 0, each
            ' followed by the delay box's wait. With a 100 ms delay that blocks the UI for about
            ' 670 ms.
            If b2 = 101 Then
                CommPoint = 0
                SendForParm(b1, b2, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)
                CommPoint = 0
                SendForParm(b1, 0, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)
                CommPoint = 0
                SendForParm(b1, 0, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)
                CommPoint = 0
                SendForParm(b1, b2, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)
                CommPoint = 0
                SendForParm(b1, 0, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)
                CommPoint = 0
                SendForParm(b1, 0, b3, b4)
                Module1.DelayMilSec(10)
                GetInReportData()
                ProcessDataUSB()

                Module1.DelayMilSec(tempdelay)

            End If

            ProcessDataUSB()
            Exit Sub
        End If


        If comOpen Then                                 ' Check if comm port is open            
            ' Frame layout: 170, b1, b2, b3, b4, 85.
            Dim SendBuffer(5) As Byte                   ' Byte array (6 bytes) for sending commands
            Dim k As Integer
            SendBuffer(0) = 170                         ' Load the first byte in the array
            SendBuffer(1) = b1                          ' Load the b1 variable = command value
            SendBuffer(2) = b2
            SendBuffer(3) = b3
            SendBuffer(4) = b4
            SendBuffer(5) = 85                          ' Load the last byte in the array

            ' A nonzero OEMC sends the frame one byte at a time with 1 ms gaps.
            If OEMC = 0 Then
                SerialPort1.Write(SendBuffer, 0, 6)
            Else
                k = 0
                Do Until k > 5
                    SerialPort1.Write(SendBuffer, k, 1)
                    DelayMilSec(1)
                    k = k + 1
                Loop
            End If
            ' The reply is not awaited by count. Whatever arrived within 120 ms is read, so
            ' CommData must be able to hold that many bytes.
            DelayMilSec(120)                             ' Pause the transmission to allow for the receive of data by I2000SW
            Bytenumber = SerialPort1.BytesToRead                ' Get all the return values
            ' Mono's Read waits for a byte even when asked for none, so nothing is read when none came.
            If Bytenumber > 0 Then BytesRead = SerialPort1.Read(CommData, 0, Bytenumber) 'Temporarily read each byte of received serial info too buffer
            Call ProcessData()               ' Call Function to process bytes

        End If

    End Sub
    ' ============================================================
    'Communication code
    ' ============================================================
    Private Sub CB_CommPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CB_CommPort.SelectedIndexChanged
        ' The current selection is saved before the port is reopened, so it persists even if
        ' opening fails; not while Form1_Load sets the saved index (startup is still 0 then).
        If startup <> 0 Then savecfg()
        Call usbcomm()
        RecFlg = 4
    End Sub
    Private Sub usbcomm()       'checks that there is a programmable com port and tries to start it
        Try
            ' The timer stays off while the port is set up, since MsgBox below pumps messages and
            ' a tick could otherwise write to the port mid-setup. Every exit path turns it back
            ' on.
            Timer1.Enabled = False

            comOpen = False
            If CBX_USB.Checked = True Then

                FindTheHid()

            Else

                SerialPort1.Close()
                comOpen = False

                With SerialPort1
                    .PortName = CB_CommPort.Text
                    .BaudRate = 9600
                    .Parity = Parity.None
                    .DataBits = 8
                    .StopBits = StopBits.One
                    .Handshake = Handshake.None
                End With
                Try
                    SerialPort1.Open()
                    comOpen = SerialPort1.IsOpen         'should return true if com port is open
                    TB_Message.Text = CB_CommPort.Text & " is open."
                Catch ex As Exception
                    TB_Message.Text = CB_CommPort.Text & " is closed."

                    comOpen = False
                    Meldepuffer = ex.ToString
                    MsgBox(ex.Message)
                End Try
            End If


            Timer1.Enabled = True

        Catch
            Timer1.Enabled = True
            Exit Sub
        End Try
    End Sub
    Private Sub CBX_USB_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles CBX_USB.CheckedChanged
        usbcomm()
        ' The config is saved only once the first tick has set startup to 1.
        If startup = 1 Then savecfg()
        usberror = 0
        TB_Message.Text = ""
        RecFlg = 4

    End Sub
    Public Sub ProcessData()
        Dim cncom As Integer
        Dim i As Integer
        cncom = GetData()

        If cncom = 0 Then
            commerror = commerror + 1
            ' Six failures in a row (from 0) show the error, zero the first 512 bytes of CommData
            ' and drop unread serial input.
            If commerror > 5 Then
                TB_Message.Text = "Communication Error!!!"
                Timer1.Enabled = True
                commerror = 0
                For i = 0 To 511                        ' Writes nulls to bytes 0 to 511 in CommData array
                    CommData(i) = 0
                Next i
                If comOpen Then
                    DelayMilSec(200)  ' Clear the RS-232 buffer
                    SerialPort1.DiscardInBuffer()
                End If
            End If
        Else
            commerror = commerror - 1
            ' commerror counts failures upward and successes downward. The receive is triggered
            ' each time a run of successes brings it down to -5. From the -10 floor, it takes 16
            ' failures in a row to pass 5.
            If commerror = -5 Then RecFlg = 4           ' Once 5 communication sequences occur in a row then turn receive flag on
            If commerror < -10 Then                     ' used to make certain the com ports have stabilized.
                commerror = -10
                TB_Message.Text = ""                    ' after success to receive com port stabilize all messages and buttons.
            End If
            Call ScreenData("")                         ' Main place to receive byte data from bytes array for display
        End If

    End Sub
    Public Sub ProcessDataUSB()
        Dim cncom As Integer
        cncom = GetData()

        If cncom = 0 Then
            ' Every failed command's bytes are appended to the RX log.
            RTB_RX.Text = RTB_RX.Text & modestring & vbCrLf
            commerror = commerror + 1

            ' Over USB it takes 51 failures in a row before the error shows and the HID search is
            ' repeated.
            If commerror > 50 Then

                If EngTest = "Eng" Or EngTest = "Test" Then
                    TB_Message.Text = "Communication Error!!!" & CStr(cncom) & " " & CStr(commerror) & " " & modestring


                Else
                    TB_Message.Text = "Communication Error!!!"

                End If


                ' The device search is repeated only while RTB_USB_NF is hidden.
                If Not RTB_USB_NF.Visible Then usbcomm()
                Timer1.Enabled = True
                commerror = 0
                For i As Integer = 0 To 511                        ' Writes nulls to bytes 0 to 511 in CommData array
                    CommData(i) = 0
                Next i

            End If

        Else
            commerror = commerror - 1
            If commerror = -5 Then RecFlg = 4           ' Once 5 communication sequences occur in a row then turn receive flag on
            If commerror < -10 Then                     ' used to make certain the com ports have stabilized.
                commerror = -10
                TB_Message.Text = ""                    ' after success to receive com port stabilize all messages and buttons.
            End If
            Call ScreenData("")                         ' Main place to receive byte data from bytes array for display
        End If

    End Sub

End Class
