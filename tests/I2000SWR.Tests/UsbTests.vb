Imports I2000SWR

Public Class UsbTests

    ''' <summary>
    ''' When this file exists, the USB sensor stops answering. Its path reaches the sensor through
    ''' USBSENSOR_SILENT.
    ''' </summary>
    Private ReadOnly silentFile As String = Path.Combine(Path.GetTempPath(), "usbsensor-test.silent")

    ''' <summary>
    ''' Attaches the USB sensor stand-in (or none), then starts Form1 with the USB box ticked.
    ''' </summary>
    Private Function StartOnUsb(ByVal sensor As String, ByRef profile As String) As Form1
        ' USBSENSOR holds the sensor's settings as comma-separated numbers; Nothing means no
        ' sensor is attached.
        Environment.SetEnvironmentVariable("USBSENSOR", sensor)
        Environment.SetEnvironmentVariable("USBSENSOR_SILENT", silentFile)
        ' Deleting a file left from an earlier test keeps the sensor answering when the form
        ' starts.
        File.Delete(silentFile)
        Return StartForm(profile, "True", "-1", "0", "565", "583")
    End Function

    Private Sub Finish(ByVal f As Form1)
        f.Dispose()
        ' Clearing USBSENSOR means later tests whose cfg has the USB box ticked, including the
        ' default cfg, find no USB sensor.
        Environment.SetEnvironmentVariable("USBSENSOR", Nothing)
        File.Delete(silentFile)
    End Sub

    <Fact>
    Public Sub UsbBoxFindsTheSensorOrShowsTheHelp()
        Dim profile As String = Nothing
        Dim f = StartOnUsb("1524,25", profile)
        Try
            Assert.Equal("USB Found", f.L_MessUSB.Text)
            Assert.False(f.RTB_USB_NF.Visible)
            ' The variable is cleared before the box is ticked again, so the new search finds
            ' nothing.
            Environment.SetEnvironmentVariable("USBSENSOR", Nothing)
            ' The box saves its choice once the first tick has run.
            Assert.True(WaitFor(Function() startup = 1, 3000))
            f.CBX_USB.Checked = False
            ' Unticking the box writes False as the first cfg line.
            Assert.Equal("False", File.ReadAllLines(Path.Combine(profile, "I2000SWR.cfg"))(0))
            f.CBX_USB.Checked = True
            Assert.Equal("USB not found", f.L_MessUSB.Text.Trim())
            Assert.True(f.RTB_USB_NF.Visible)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub LiveReadingOverUsb()
        Dim profile As String = Nothing
        Dim f = StartOnUsb("2000,30,12", profile)
        Try
            Assert.True(WaitFor(Function() f.TB_Milliamp.Text.StartsWith("Voltage") And f.L_Autosen.Text.StartsWith("Signal"), 15000), f.TB_Milliamp.Text)
            ' The 2000 given to the sensor shows as 6.56 feet, since 2000 / 304.8 ≈ 6.56, just as
            ' 1524 gives 5.00.
            Assert.Equal({"Distance = 6.56 feet", "Temperature =  30 C°", "Voltage = 1.16 VDC", "Trip1 Off", "Trip2 On"},
                         {f.TB_Distance.Text, f.TB_Temperature.Text, f.TB_Milliamp.Text, f.L_Trip1onoff.Text, f.L_Trip2onoff.Text})
            ' Comm-test mode (11 clicks on the logo) shows the frames in hex.
            For i = 1 To 11
                Click(f.PictureBox1)
            Next
            Assert.True(WaitFor(Function() f.TB_TX.Text = "AA 0 2C 0 0 55" And f.RTB_RX.Text.Contains("AA  00  2C  07  D0  46  55"), 3000), f.TB_TX.Text & "|" & f.RTB_RX.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub ReceiveOverUsbAsksCodeByCode()
        Dim profile As String = Nothing
        Dim f = StartOnUsb("1524,25", profile)
        Try
            Assert.True(WaitFor(Function() f.checkrec() = 0, 20000), "no parameters received")
            Assert.Equal({"1", "25.00", "1.00", "50", "3"}, {f.TB_Units.Text, f.TB_MaxDist.Text, f.TB_Blanking.Text, f.TB_Sensitivity.Text, f.TB_Trip2Type.Text})
            ' Over USB, each parameter is requested with its own code line. Carriage returns are
            ' removed so the sent log compares using line feeds only.
            Assert.Contains("C=1" & vbLf & "C=3" & vbLf & "C=9" & vbLf, f.RTB_SENT.Text.Replace(vbCr, ""))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub SendAndResetOverUsb()
        Dim profile As String = Nothing
        Dim f = StartOnUsb("1524,25", profile)
        Try
            Assert.True(WaitFor(Function() f.checkrec() = 0, 20000), "no parameters received")
            f.TB_Sensitivity.Text = "65"
            f.B_Send.PerformClick()
            Assert.True(WaitFor(Function() SendFlg = 0, 3000))
            ' The box is blank right after Send because receiving starts again. It then fills with
            ' the value the sensor kept.
            Assert.Equal("", f.TB_Sensitivity.Text)
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "65" And f.checkrec() = 0, 20000), f.TB_Sensitivity.Text)
            f.B_Reset_Renamed.PerformClick()
            ' Reset brings sensitivity back to 50, the value read before the change.
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "50" And f.checkrec() = 0, 20000), f.TB_Sensitivity.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub SensorThatStopsAnsweringOverUsbShowsTheErrorAndIsSearchedAgain()
        Dim profile As String = Nothing
        Dim f = StartOnUsb("1524,25", profile)
        Try
            Assert.True(WaitFor(Function() f.checkrec() = 0, 20000), "no parameters received")
            ' Creating the file silences the sensor, and clearing USBSENSOR makes the next search
            ' fail. Together they give the error message and USB not found, which can take up to
            ' 30 seconds.
            File.WriteAllText(silentFile, "")
            Environment.SetEnvironmentVariable("USBSENSOR", Nothing)
            Assert.True(WaitFor(Function() f.TB_Message.Text = "Communication Error!!!", 30000), f.TB_Message.Text)
            Assert.Equal("USB not found", f.L_MessUSB.Text.Trim())
        Finally
            Finish(f)
        End Try
    End Sub

End Class
