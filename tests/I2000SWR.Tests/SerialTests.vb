Imports I2000SWR

Public Class SerialTests

    <Fact>
    Public Sub ChoosingAPortOpensItAndSavesTheChoice()
        Dim profile As String = Nothing
        Dim sensor = StartSensor("/dev/ttyUSB3")
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            f.CB_CommPort.SelectedIndex = f.CB_CommPort.Items.IndexOf("/dev/ttyUSB3")
            Assert.Equal("/dev/ttyUSB3 is open.", f.TB_Message.Text)
            Dim cfg = File.ReadAllLines(Path.Combine(profile, "I2000SWR.cfg"))
            Assert.Equal(CStr(f.CB_CommPort.SelectedIndex), cfg(1).Trim())
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenShowsTheError()
        Dim profile As String = Nothing
        Process.Start("ln", "-sfn /nonexistent/tty /dev/ttyUSB4").WaitForExit()
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            f.CB_CommPort.SelectedIndex = f.CB_CommPort.Items.IndexOf("/dev/ttyUSB4")
            Pump(200)
            Assert.Equal("/dev/ttyUSB4 is closed.", f.TB_Message.Text)
            Assert.NotEmpty(MessageBoxes)
            Assert.False(comOpen)
        Finally
            f.Dispose()
            File.Delete("/dev/ttyUSB4")
        End Try
    End Sub

End Class
