Imports System.Runtime.InteropServices
Imports System.IO
Imports Microsoft.Win32.SafeHandles

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the parameter fields to white, except the two fields that are kept yellow when the
    ''' trip value is "0" for the listed models.
    ''' </summary>
    Public Sub white1()

        TB_Units.BackColor = Color.White
        TB_Blanking.BackColor = Color.White

        If TB_Sens_Trip.Text = "0" And (IruModel = 0 Or IruModel = 2) Then
            ' FromOle reads &H00BBGGRR, so &HC0FFFF gives full red and green with blue at C0, a
            ' pale yellow. The field is highlighted only for models 0 and 2 with the trip value 0.
            TB_Sensitivity.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
        Else
            TB_Sensitivity.BackColor = Color.White
        End If
        TB_Pulses.BackColor = Color.White
        TB_GainC.BackColor = Color.White
        TB_Average.BackColor = Color.White
        TB_Window.BackColor = Color.White
        TB_OOR.BackColor = Color.White
        TB_SampleRate.BackColor = Color.White
        TB_Multiplier.BackColor = Color.White
        TB_Offset.BackColor = Color.White
        TB_TempComp.BackColor = Color.White
        TB_Sens_Trip.BackColor = Color.White
        TB_4mASetP.BackColor = Color.White
        TB_20mASetP.BackColor = Color.White
        TB_4mACal.BackColor = Color.White
        TB_20mACal.BackColor = Color.White
        TB_MaxDist.BackColor = Color.White
        ' TB_ViewNoise is always given this colour here, and green1, red1 and blue1 never recolour
        ' it.
        TB_ViewNoise.BackColor = ColorTranslator.FromOle(&HC0FFFF)
        TB_SetNoise.BackColor = Color.White
        If TB_Sens_Trip.Text = "0" And IruModel = 2 Then
            TB_Trip1Dist.BackColor = ColorTranslator.FromOle(&HC0FFFF)
        Else
            TB_Trip1Dist.BackColor = Color.White
        End If
        TB_Trip1Wind.BackColor = Color.White
        TB_Trip1Type.BackColor = Color.White
        TB_Trip2Dist.BackColor = Color.White
        TB_Trip2Wind.BackColor = Color.White
        TB_Trip2Type.BackColor = Color.White

    End Sub
    Public Sub green1()
        TB_Units.BackColor = Color.LightGreen
        TB_Blanking.BackColor = Color.LightGreen
        TB_Sensitivity.BackColor = Color.LightGreen
        TB_Pulses.BackColor = Color.LightGreen
        TB_GainC.BackColor = Color.LightGreen
        TB_Average.BackColor = Color.LightGreen
        TB_Window.BackColor = Color.LightGreen
        TB_OOR.BackColor = Color.LightGreen
        TB_SampleRate.BackColor = Color.LightGreen
        TB_Multiplier.BackColor = Color.LightGreen
        TB_Offset.BackColor = Color.LightGreen
        TB_TempComp.BackColor = Color.LightGreen
        TB_Sens_Trip.BackColor = Color.LightGreen
        TB_4mASetP.BackColor = Color.LightGreen
        TB_20mASetP.BackColor = Color.LightGreen
        TB_4mACal.BackColor = Color.LightGreen
        TB_20mACal.BackColor = Color.LightGreen
        TB_MaxDist.BackColor = Color.LightGreen
        TB_SetNoise.BackColor = Color.LightGreen
        TB_Trip1Dist.BackColor = Color.LightGreen
        TB_Trip1Wind.BackColor = Color.LightGreen
        TB_Trip1Type.BackColor = Color.LightGreen
        TB_Trip2Dist.BackColor = Color.LightGreen
        TB_Trip2Wind.BackColor = Color.LightGreen
        TB_Trip2Type.BackColor = Color.LightGreen
    End Sub

    Public Sub red1()
        TB_Units.BackColor = System.Drawing.Color.Red
        TB_Blanking.BackColor = Color.Red
        TB_Sensitivity.BackColor = Color.Red
        TB_Pulses.BackColor = Color.Red
        TB_GainC.BackColor = Color.Red
        TB_Average.BackColor = Color.Red
        TB_Window.BackColor = Color.Red
        TB_OOR.BackColor = Color.Red
        TB_SampleRate.BackColor = Color.Red
        TB_Multiplier.BackColor = Color.Red
        TB_Offset.BackColor = Color.Red
        TB_TempComp.BackColor = Color.Red
        TB_Sens_Trip.BackColor = Color.Red
        TB_4mASetP.BackColor = Color.Red
        TB_20mASetP.BackColor = Color.Red
        TB_4mACal.BackColor = Color.Red
        TB_20mACal.BackColor = Color.Red
        TB_MaxDist.BackColor = Color.Red
        TB_SetNoise.BackColor = Color.Red
        TB_Trip1Dist.BackColor = Color.Red
        TB_Trip1Wind.BackColor = Color.Red
        TB_Trip1Type.BackColor = Color.Red
        TB_Trip2Dist.BackColor = Color.Red
        TB_Trip2Wind.BackColor = Color.Red
        TB_Trip2Type.BackColor = Color.Red
    End Sub
    Public Sub blue1()
        TB_Units.BackColor = Color.LightBlue
        TB_Blanking.BackColor = Color.LightBlue
        TB_Sensitivity.BackColor = Color.LightBlue
        TB_Pulses.BackColor = Color.LightBlue
        TB_GainC.BackColor = Color.LightBlue
        TB_Average.BackColor = Color.LightBlue
        TB_Window.BackColor = Color.LightBlue
        TB_OOR.BackColor = Color.LightBlue
        TB_SampleRate.BackColor = Color.LightBlue
        TB_Multiplier.BackColor = Color.LightBlue
        TB_Offset.BackColor = Color.LightBlue
        TB_TempComp.BackColor = Color.LightBlue
        TB_Sens_Trip.BackColor = Color.LightBlue
        TB_4mASetP.BackColor = Color.LightBlue
        TB_20mASetP.BackColor = Color.LightBlue
        TB_4mACal.BackColor = Color.LightBlue
        TB_20mACal.BackColor = Color.LightBlue
        TB_MaxDist.BackColor = Color.LightBlue
        TB_SetNoise.BackColor = Color.LightBlue
        TB_Trip1Dist.BackColor = Color.LightBlue
        TB_Trip1Wind.BackColor = Color.LightBlue
        TB_Trip1Type.BackColor = Color.LightBlue
        TB_Trip2Dist.BackColor = Color.LightBlue
        TB_Trip2Wind.BackColor = Color.LightBlue
        TB_Trip2Type.BackColor = Color.LightBlue
        ' Must come after the LightBlue assignment above, which it overrides for TB_Blanking only
        ' (red C8, green and blue FF).
        TB_Blanking.BackColor = ColorTranslator.FromOle(&HFFFFC8)
        ' Only blue1 sets scnColor, and it sets it to 10.
        scnColor = 10
    End Sub
    Private Sub Reset_Renamed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Reset_Renamed.Click

        ' Timer1 is stopped so its Tick events do not fire while the reset command is sent twice,
        ' 100 ms apart. It is restarted before resetdone and RecFlg are set.
        Timer1.Enabled = False
        DelayMilSec(100)
        timerdelay = 5
        Call WriteSerial(0, &H2B, 0, 0)
        DelayMilSec(100)
        Call WriteSerial(0, &H2B, 0, 0)
        Timer1.Enabled = True
        resetdone = 1 ' sucessful Reset
        RecFlg = 5
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        clearall()
    End Sub
    Sub clearall()
        TB_Units.Text = ""
        TB_Blanking.Text = ""
        TB_Sensitivity.Text = ""
        TB_Pulses.Text = ""
        TB_GainC.Text = ""
        TB_Average.Text = ""
        TB_Window.Text = ""
        TB_OOR.Text = ""
        TB_SampleRate.Text = ""
        TB_Multiplier.Text = ""
        TB_Offset.Text = ""
        TB_TempComp.Text = ""
        ' Set to "0" rather than empty because white1 compares it with "0" and milli passes it to
        ' CDbl, which cannot convert an empty string.
        TB_Sens_Trip.Text = "0"
        TB_4mASetP.Text = ""
        TB_20mASetP.Text = ""
        TB_4mACal.Text = ""
        TB_20mACal.Text = ""
        TB_MaxDist.Text = ""
        TB_SetNoise.Text = ""
        TB_Trip1Dist.Text = ""
        TB_Trip1Wind.Text = ""
        TB_Trip1Type.Text = ""
        TB_Trip2Dist.Text = ""
        TB_Trip2Wind.Text = ""
        TB_Trip2Type.Text = ""

    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' this will turn on eng mode
        EngTest = "1"
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' this will turn off and save to cfg file
        ' to display the top line turn on the tb_serialnumber.visible =true
        If EngTest = "1" Then
            EngTest = "Test"
        Else
            EngTest = "0"
        End If
        Call savecfg()
    End Sub

#Region "USB"

    ' ******************************************************************************************
    ' *** The programming below follows the Microsoft HID sample to reach the device.
    ' *** This shows the device is there or it won't show connected.
    Private Function FindTheHid() As Boolean

        Dim DevicePathName(127) As String
        Dim hidGuid As Guid
        Dim i As Int32

        ' Only a HID reporting exactly this vendor ID and product ID is accepted.
        Dim MyVendorID As Integer = &H4B4
        Dim MyProductID As Integer = &H5500
        Dim Result As Boolean

        Try

            ' ***  API function: HidD_GetHidGuid
            ' ***  Purpose:      Get the GUID for all system HIDs.
            ' ***  Accepts:      A System.Guid object for storing the GUID.
            ' ***  Returns:      Nothing (the GUID is returned in the parameter).
            myDeviceDetected = False
            Hid.HidD_GetHidGuid(hidGuid)
            Debug.WriteLine(MyDebugging.ResultOfAPICall("GetHidGuid"))
            Debug.WriteLine("  GUID for system HIDs: " & hidGuid.ToString)

            ' ***  FindDeviceFromGuid uses SetupDiEnumDeviceInterfaces and
            ' ***  SetupDiGetDeviceInterfaceDetail to retrieve the device path names.
            FindTheHid = MyDeviceManagement.FindDeviceFromGuid(hidGuid, DevicePathName)

            ' *** Find out if the device is attached by comparing VID and PID of each found device
            ' *** to the desired VID and PID.
            If (FindTheHid) Then

                i = 0
                Do
                    ' *** API function: CreateFile
                    ' *** Purpose:      Retrieves a handle to a device.
                    ' *** Returns:      a handle without read or write access.
                    ' *** This enables obtaining information about all HIDs,
                    ' *** even system keyboards and mice.
                    ' *** Separate handles are used for reading and writing.
                    hidHandle = FileIO.CreateFile(DevicePathName(i),
                            0, FileShare.Read Or FileShare.Write,
                            IntPtr.Zero, FileMode.OpenExisting, 0, 0)
                    Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateFile"))
                    Debug.WriteLine("  Returned handle: " & hidHandle.ToString)

                    ' The handle was opened with access 0, which allows the attributes to be
                    ' queried even for HIDs that other software holds open.
                    If Not (hidHandle.IsInvalid) Then

                        MyHid.DeviceAttributes.Size = System.Runtime.InteropServices.Marshal.SizeOf(MyHid.DeviceAttributes)

                        Result = Hid.HidD_GetAttributes(hidHandle, MyHid.DeviceAttributes)   'API function
                        If (Result) Then
                            Debug.WriteLine("  HIDD_ATTRIBUTES structure filled without error.")
                            Debug.WriteLine("  Structure size: " & MyHid.DeviceAttributes.Size)
                            Debug.WriteLine("  Vendor ID: " & Hex(MyHid.DeviceAttributes.VendorID))
                            Debug.WriteLine("  Product ID: " & Hex(MyHid.DeviceAttributes.ProductID))
                            Debug.WriteLine("  Version Number: " & Hex(MyHid.DeviceAttributes.VersionNumber))

                            ' *** Find out if the device matches the one we're looking for.
                            If (MyHid.DeviceAttributes.VendorID = MyVendorID) And (MyHid.DeviceAttributes.ProductID = MyProductID) Then
                                Debug.WriteLine("  My device detected")

                                L_MessUSB.Text = "USB Found"
                                RTB_USB_NF.Visible = False

                                ' *** Save the DevicePathName for OnDeviceChange().
                                myDeviceDetected = True
                                ' On a match, hidHandle is left open; GetInputReportBufferSize and
                                ' the USB reads use it afterwards.
                                myDevicePathName = DevicePathName(i)
                            Else
                                ' *** It's not a match, so close the handle.
                                ' *** (Set myDeviceDetected False so you can loop through
                                ' *** all devices.)

                                myDeviceDetected = False
                                ' Non-matching devices have their query handle closed before the
                                ' next path is tried.
                                hidHandle.Close()
                            End If
                        Else
                            ' *** There was a problem in retrieving the information.
                            Debug.WriteLine("  Error in filling HIDD_ATTRIBUTES structure.")
                            myDeviceDetected = False
                            hidHandle.Close()

                        End If
                    End If
                    ' Stops at the first match or after all 128 slots of DevicePathName.
                    i = i + 1
                Loop Until (myDeviceDetected Or i = (DevicePathName.Length))
            End If

            ' *** Register to receive device notifications.
            ' *** If a device is attached that matches the path name saved in myDevicePathName,
            ' *** Windows sends a DBT_DEVICEARRIVAL message.
            ' *** If a device is removed that matches the path name,
            ' *** Windows sends a DBT_DEVICEREMOVAL message.
            If (myDeviceDetected) Then

                Result = MyDeviceManagement.RegisterForDeviceNotifications(myDevicePathName, Handle, hidGuid, deviceNotificationHandle)

                Debug.WriteLine("RegisterForDeviceNotifications = " & Result)

                ' *** API function: HidP_GetCaps
                ' *** Purpose:      retrieves a HIDP_CAPS structure containing information about a device.
                ' *** Accepts:      A handle returned by CreateFile.
                MyHid.Capabilities = MyHid.GetDeviceCapabilities(hidHandle)
                ' The read and write handles are opened only if notification registration
                ' succeeded.
                If Result Then

                    hidUsage = MyHid.GetHidUsage(MyHid.Capabilities)

                    GetInputReportBufferSize()

                    ' *** Open the read handle first.
                    readHandle = FileIO.CreateFile(myDevicePathName, &H80000000UI, FileShare.Read Or FileShare.Write,
                            IntPtr.Zero, FileMode.OpenExisting, &H40000000, 0)

                    Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateFile, ReadHandle"))
                    Debug.WriteLine("  Returned handle: " & readHandle.ToString)

                    ' readHandle asks for GENERIC_READ (&H80000000) with FILE_FLAG_OVERLAPPED
                    ' (&H40000000). An invalid handle is recorded as exclusive access held
                    ' elsewhere, and no write handle is opened.
                    If (readHandle.IsInvalid) Then

                        ' *** The attempt to get access rights is denied,
                        ' *** since this means the device is already opened for
                        ' *** exclusive read/write access
                        exclusiveAccess = True

                    Else
                        ' *** Open the write handle to write the report.
                        writeHandle = FileIO.CreateFile(myDevicePathName, &H40000000UI, FileShare.Read Or FileShare.Write,
                        IntPtr.Zero, FileMode.OpenExisting, 0, 0)
                        ' The write handle asks for GENERIC_WRITE (&H40000000) and is not
                        ' overlapped.
                        Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateFile, WriteHandle"))
                        Debug.WriteLine("  Returned handle: " & writeHandle.ToString)

                        ' Any input reports queued before the handles were opened are discarded.
                        MyHid.FlushQueue(readHandle)
                    End If
                End If
            Else
                L_MessUSB.Text = "USB not found "
                RTB_USB_NF.Visible = True
                Debug.WriteLine(" Device not found.")
            End If
            ' Returns whether the device was matched, not whether any HID paths were found.
            Return myDeviceDetected
        Catch ex As Exception
            ' Shows the error and then rethrows, so callers still see the exception.
            Hid.DisplayException(Name, ex)
            Throw
        End Try

    End Function
    Private Sub GetInputReportBufferSize()
        Dim NumberOfInputBuffers As Int32
        Try
            ' *** Get the number of input buffers.
            MyHid.GetNumberOfInputBuffers(hidHandle, NumberOfInputBuffers)
            txtInputReportBufferSize.Text = NumberOfInputBuffers
        Catch ex As Exception
            Hid.DisplayException(Name, ex)
            Throw
        End Try
    End Sub

    Public Sub WriteUSB(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte)
        Dim outputReportBuffer() As Byte = Nothing
        Dim inputReportBuffer() As Byte = Nothing
        Dim Result As Boolean
        Dim Output As Hid.OutputReportViaControlTransfer
        Dim ReadDataViaInterruptTransfer As Hid.InputReportViaInterruptTransfer
        Dim del As Form1.ReadInputReportDelegate
        ' Nothing is sent or read over USB unless the USB checkbox is ticked; the method returns
        ' silently.
        If (CBX_USB.Checked = False) Then
            Exit Sub
        End If
        Try

            ' *** Make sure the read and write handles are open.
            ' *** Otherwise transfers to the device will fail.
            Result = False
            If (Not (readHandle.IsInvalid) And
                            Not (writeHandle.IsInvalid)) Then

                ' *** Set the size of the Output report buffer.
                If (MyHid.Capabilities.OutputReportByteLength > 0) Then

                    Array.Resize(outputReportBuffer, MyHid.Capabilities.OutputReportByteLength)

                    ' Byte 0 contains the Report ID, which is 0.
                    outputReportBuffer(0) = 0
                    outputReportBuffer(1) = 6 ' size of bytes for each buffers sent
                    'Bytes 2-7 are the command that programs the configuration data
                    outputReportBuffer(2) = &HAA
                    outputReportBuffer(3) = b1
                    outputReportBuffer(4) = b2
                    outputReportBuffer(5) = b3
                    outputReportBuffer(6) = b4
                    outputReportBuffer(7) = &H55
                    outputReportBuffer(8) = 0
                    ' The device's output report must be at least 65 bytes (report ID plus 64 data
                    ' bytes), or this assignment throws an IndexOutOfRangeException.
                    outputReportBuffer(64) = 7

                    ' *** Write an Output report via Control Transfer.
                    Output = New Hid.OutputReportViaControlTransfer()
                    Result = Output.Write(outputReportBuffer, writeHandle)
                    ' A success resets the failure count. A second failure in a row unchecks
                    ' CBX_USB, so later WriteUSB calls return at once until the user checks it
                    ' again.
                    If Result Then
                        usberror = 0
                    Else
                        lstResults.Items.Add("The attempt to write an Output report has failed.")
                        usberror = usberror + 1
                        If usberror > 1 Then
                            CBX_USB.Checked = False
                            TB_Message.Text = "USB Error:The attempt to write an Output report has failed"
                            Exit Sub
                        End If
                    End If
                Else
                    lstResults.Items.Add("The HID doesn't have an Output report.")
                End If

                Result = False
                ' *** Set the size of the Input report buffer and
                ' *** begin an asynchronous read from the device.
                ' *** Avoids blocking when no data is available.
                If (MyHid.Capabilities.InputReportByteLength > 0) Then
                    Array.Resize(inputReportBuffer, MyHid.Capabilities.InputReportByteLength)
                    ReadDataViaInterruptTransfer = New Hid.InputReportViaInterruptTransfer()
                    del = New Form1.ReadInputReportDelegate(AddressOf ReadDataViaInterruptTransfer.Read)
                    ' The delegate is passed as the async state so GetInputReportData can recover
                    ' it and call EndInvoke. The read completes on a thread-pool thread, not the
                    ' UI thread.
                    del.BeginInvoke(hidHandle, readHandle, writeHandle, myDeviceDetected, inputReportBuffer, Result, New AsyncCallback(AddressOf GetInputReportData), del)
                Else
                    lstResults.Items.Add("No attempt to read an Input report was made.")
                    lstResults.Items.Add("The HID doesn't have an Input report.")
                End If

            Else

                ' *** Don't attempt to exchange reports if valid handles aren't available
                ' *** (as with a mouse or keyboard under NT).
                lstResults.Items.Add("Invalid handle. The device is probably a system mouse or keyboard.")
                lstResults.Items.Add("No attempt to write an Output report or read an Input report was made.")

            End If

        Catch ex As Exception
            Hid.DisplayException(Name, ex)
            Throw

        End Try

    End Sub

    Private Sub GetInputReportData(ByVal ar As IAsyncResult)

        Dim buf1() As Byte
        Dim np As Int32
        Dim success As Boolean

        ' *** Retrieve the information returned from EndInvoke:
        ' *** the transfer status and the report data.
        ' *** If the transfer was successful, store the report data.
        Dim del As Form1.ReadInputReportDelegate
        buf1 = Nothing
        Try
            del = CType(ar.AsyncState, Form1.ReadInputReportDelegate)
            del.EndInvoke(myDeviceDetected, buf1, success, ar)
            If (ar.IsCompleted) And (success) Then
                ' Starts at 1, so byte 0 (the report ID) is not stored. GetInReportData starts at
                ' 0 and stores it.
                For np = 1 To UBound(buf1)
                    CommPoint = CommPoint + 1
                    If CommPoint > 511 Then
                        CommPoint = 0
                    End If
                    CommData(CommPoint) = buf1(np)
                Next

            Else
                Debug.Write("The attempt to read an Input report has failed")
            End If
        Catch ex As Exception
            ' This runs on a thread-pool thread, where a rethrow would end the program, so the
            ' message is shown on the UI thread instead.
            BeginInvoke(New Action(Of String, Exception)(AddressOf Hid.DisplayException), Name, ex)
        End Try

    End Sub

    Public Sub SendForParm(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte)
        Dim OutputReportBuffer() As Byte = Nothing
        ' Output reports are sent via the interrupt out endpoint which is
        ' typically read on a schedule set by the host, typically once per frame,
        ' typically every 10 MS for a Low Speed device, every 1 ms for full Speed.
        ' thus there will be a dealy of up to 10 MS for data to be sent via USB
        ' USB packets are 64 bytes in length so sending 64 bytes of data will be 1 packet

        Dim Output As Hid.OutputReportViaControlTransfer
        ' When no device is known, this call only searches for one and sends nothing, so the
        ' command has to be sent again.
        If Not (myDeviceDetected) Then
            lstResults.Items.Add("Hid Device Not Found (Get data)")
            ' *** try to find the device.
            myDeviceDetected = FindTheHid()
        Else


            If (Not (readHandle.IsInvalid) And
                            Not (writeHandle.IsInvalid)) Then

                'Set the size of the Output report buffer.
                If (MyHid.Capabilities.OutputReportByteLength > 0) Then

                    Array.Resize(OutputReportBuffer, MyHid.Capabilities.OutputReportByteLength)

                    ' Byte 0 contains the Report ID, which is 0.
                    OutputReportBuffer(0) = 0
                    OutputReportBuffer(1) = 6 ' size of bytes for each buffers sent
                    'Bytes 2-7 are the command that programs the configuration data
                    OutputReportBuffer(2) = &HAA
                    OutputReportBuffer(3) = b1
                    OutputReportBuffer(4) = b2
                    OutputReportBuffer(5) = b3
                    OutputReportBuffer(6) = b4
                    OutputReportBuffer(7) = &H55
                    OutputReportBuffer(8) = 0
                    OutputReportBuffer(64) = 7
                    'The TX read-back
                    If commtest > 10 Then
                        TB_TX.Text = Hex(OutputReportBuffer(2)) + " " + Hex(OutputReportBuffer(3)) + " " + Hex(OutputReportBuffer(4)) + " " + Hex(OutputReportBuffer(5)) + " " + Hex(OutputReportBuffer(6)) + " " + Hex(OutputReportBuffer(7))
                    End If

                End If
                ' *** Write an Output report via Control Transfer.
                Output = New Hid.OutputReportViaControlTransfer()
                Output.Write(OutputReportBuffer, writeHandle)
            End If
        End If
    End Sub

    'Get data from EEPROM or the Registers 
    Public Sub GetInReportData()

        Static CommPt As UInteger
        Dim rstr As String
        Dim np As Int32
        Dim strData As String
        Dim inputReportBuffer() As Byte = Nothing

        Dim success As Boolean

        Try
            success = False
            If Not (myDeviceDetected) Then
                lstResults.Items.Add("Hid Device Not Found (Send data)")
                Exit Sub
            End If

            If (MyHid.Capabilities.InputReportByteLength > 0) Then

                ' Get the input report buffer size.
                Array.Resize(inputReportBuffer, MyHid.Capabilities.InputReportByteLength)

                ' *** Get an input report.
                Dim Input As Hid.InputReportViaControlTransfer = New Hid.InputReportViaControlTransfer
                Input.Read(hidHandle, readHandle, writeHandle, myDeviceDetected, inputReportBuffer, success)

                If (success = True) Then
                    rstr = ""
                    ' This loop includes byte 0 (the report ID), unlike GetInputReportData.
                    For np = 0 To UBound(inputReportBuffer)
                        strData = String.Format("{0:X2} ", inputReportBuffer(np))

                        If commtest > 10 Then
                            rstr = rstr + strData + " "
                        End If
                        CommPoint = CommPoint + 1
                        If CommPt > 511 Then
                            CommPt = 0
                        End If
                        CommData(CommPoint) = inputReportBuffer(np)
                    Next
                    ' In comm test mode each report is appended as one hex line, and the window is
                    ' cleared on every 16th report.
                    If commtest > 10 Then
                        RTB_RX.Text = RTB_RX.Text + rstr + vbCrLf
                        ' the comm test displays results in the window
                        commtestc = commtestc + 1
                        If commtestc > 15 Then
                            commtestc = 0
                            RTB_RX.Text = ""
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Hid.DisplayException(Name, ex)
            Throw
        End Try

    End Sub


#End Region
    Sub milli()
        Dim distma As String
        Dim calible1 As Double
        Dim calible2 As Double
        Dim ma As Double
        Dim amp As Double
        calible1 = Val(TB_4mASetP.Text)
        calible2 = Val(TB_20mASetP.Text)

        '  'get the current milliamp
        ma = 0
        amp = 0
        ' If both setpoints are equal, or both are blank (Val gives 0), neither branch runs and
        ' the output stays 0. This also keeps the divisions from dividing by zero.
        If calible2 > calible1 Then
            If distancea > calible1 And distancea < calible2 Then
                ' Linear map from the 4 mA setpoint to the 20 mA setpoint. With setpoints 100 and
                ' 500 and a distance of 300: (200 / 400) * 16 + 4 = 12 mA, and the voltage figure
                ' is 0.5 * 5 = 2.5.
                ma = (((distancea - calible1) / (calible2 - calible1) * 16) + 4)
                amp = (((distancea - calible1) / (calible2 - calible1) * 5))
            End If
            If distancea <= calible1 Then
                ma = 4
                amp = 0
            End If
            If distancea >= calible2 Then
                ma = 20
                amp = 5
            End If
        End If
        If calible2 < calible1 Then
            If distancea < calible1 And distancea > calible2 Then
                ' Reversed span, where the current rises as the distance falls. With setpoints 500
                ' and 100 and a distance of 200: (300 / 400) * 16 + 4 = 16 mA.
                ma = (((calible1 - distancea) / (calible1 - calible2) * 16) + 4)
                amp = (((calible1 - distancea) / (calible1 - calible2) * 5))
            End If
            If distancea >= calible1 Then
                ma = 4
                amp = 0
            End If
            If distancea <= calible2 Then
                ma = 20
                amp = 5
            End If
        End If

        ' These IruModel values are combo box indices from CB_ENG_Model, so reordering its items
        ' changes which models show a voltage.
        If IruModel = 12 Or IruModel = 15 Or IruModel = 18 Or IruModel = 21 Or IruModel = 24 Then
            ' With a trip value of 1 the range is 0–5 V; otherwise it is halved to 0–2.5 V. Val
            ' gives 0 for an empty or non-numeric TB_Sens_Trip.
            If Val(TB_Sens_Trip.Text) = 1 Then
                distma = Format(amp, "0.00")
            Else
                distma = Format(amp / 2, "0.00")
            End If
            TB_Milliamp.Text = "Voltage = " & distma & " VDC"
        Else
            distma = Format(ma, "0.00")
            TB_Milliamp.Text = "Current = " & distma & " ma"
        End If


    End Sub

    Private Sub B_BigDist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_BigDist.Click
        If TB_DistanceBig.Visible = False Then
            TB_DistanceBig.Visible = True
            ' BringToFront lets the large display cover the controls beneath it.
            TB_DistanceBig.BringToFront()
            B_BigDist.Text = "Small"
        Else
            TB_DistanceBig.Visible = False
            B_BigDist.Text = "Big"
        End If

    End Sub
    Private Sub L_Units_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Units.Click
        ' Whatever path is taken, the handler ends with EngTest "1". savecfg runs only when
        ' EngTest was already "1", and it saves with EngTest "0".
        If EngTest = "1" Then
            EngTest = "2"
        Else
            EngTest = "1"
        End If
        If EngTest = "2" Then
            EngTest = "0"
            savecfg()
        End If
        ' this will turn on eng mode
        EngTest = "1"
    End Sub
    Private Sub L_TempComp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_TempComp.Click
        ' this will turn off and save to cfg file
        ' to display the top line turn on the tb_serialnumber.visible =true
        If EngTest = "1" Then
            EngTest = "Test"
            Call savecfg()
        End If
    End Sub
    Private Sub L_Trip2Type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Trip2Type.Click
        ' this will turn off and save to cfg file
        ' to display the top line turn on the tb_serialnumber.visible =true
        If EngTest = "1" Then
            EngTest = "Eng"
            Call savecfg()
        End If
    End Sub

    Private Sub TB_Temperature_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Temperature.DoubleClick
        ' Any value other than 0 becomes 0, so TempCF only ever flips between 0 and 1 here.
        If TempCF = 0 Then
            TempCF = 1
        Else
            TempCF = 0
        End If

    End Sub

    Private Sub CB_Units_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Units.SelectedIndexChanged
        ' The units code is one-based, so the first item sends 1. With no selection, SelectedIndex
        ' is -1 and the code becomes 0.
        TB_Units.Text = CB_Units.SelectedIndex + 1
        units = CInt(TB_Units.Text)
        ' The command is sent to the sensor only when recgood(37) is 1. B_Send is disabled either
        ' way.
        If recgood(37) = 1 Then
            'this state in the combobox to change units
            DelayMilSec(60)
            ' &H26 is 38 decimal, which is the form written to the RTB_SENT log. The command is
            ' sent twice, 60 ms apart.
            WriteSerial(0, &H26, Val(TB_Units.Text), 0)
            RTB_SENT.Text = RTB_SENT.Text & "0,38," & Val(TB_Units.Text) & ",0" & vbCrLf
            DelayMilSec(60)
            WriteSerial(0, &H26, Val(TB_Units.Text), 0)
            RTB_SENT.Text = RTB_SENT.Text & "0,38," & Val(TB_Units.Text) & ",0" & vbCrLf
            DelayMilSec(300)
            TB_Message.Text = "Changing Units to " & CB_Units.Text() & " ."
            RecFlg = 4
        End If
        B_Send.Enabled = False

    End Sub

    Private Sub CB_ENG_Model_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_ENG_Model.SelectedIndexChanged
        ' this will that may be sensor selections in the future  each should be loaded from a dat file when selected  
        ' this will also default to several different sensitivities based on dist and model

        IruModel = CB_ENG_Model.SelectedIndex
        iru()


    End Sub
End Class
