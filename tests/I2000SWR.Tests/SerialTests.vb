Imports I2000SWR

''' <summary>
''' Each test gets its own /dev/ttyUSB link. Its Finally block disposes the form before it stops the
''' sensor process or removes the link.
''' </summary>
Public Class SerialTests

    <Fact>
    Public Sub ChoosingAPortOpensItAndSavesTheChoice()
        Dim profile As String = Nothing
        Dim sensor = StartSensor("/dev/ttyUSB3")
        ' Port index -1 in the second cfg line starts the form with no port chosen, so only the
        ' list selection below opens a port.
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            ' Setting SelectedIndex runs the list's handler at once. The handler opens the port,
            ' reports it in TB_Message and writes the chosen index as the second cfg line.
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
        ' A symbolic link to a path that does not exist puts /dev/ttyUSB4 in the port list, yet
        ' opening it fails. The -sfn options replace a link left over from an earlier run.
        Process.Start("ln", "-sfn /nonexistent/tty /dev/ttyUSB4").WaitForExit()
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            f.CB_CommPort.SelectedIndex = f.CB_CommPort.Items.IndexOf("/dev/ttyUSB4")
            ' The failed open raises a message box, and these ticks let the closer timer record
            ' and close it.
            Pump(200)
            Assert.Equal("/dev/ttyUSB4 is closed.", f.TB_Message.Text)
            Assert.NotEmpty(MessageBoxes)
            Assert.False(comOpen)
        Finally
            f.Dispose()
            File.Delete("/dev/ttyUSB4")
        End Try
    End Sub

    <Fact>
    Public Sub ReceiveFillsEveryParameterFromTheSensor()
        Dim sensor = StartSensor("/dev/ttyUSB5")
        Dim f = StartOnPort("/dev/ttyUSB5")
        Try
            ' With StartSensor's defaults, the units code comes back as 1 and the Trip2 type as 3.
            ' The Trip2 list index equals that type.
            Assert.Equal({"1", "25.00", "1.00", "50", "1.000", "0.00", "800", "5.00", "3"},
                         {f.TB_Units.Text, f.TB_MaxDist.Text, f.TB_Blanking.Text, f.TB_Sensitivity.Text, f.TB_Multiplier.Text, f.TB_Offset.Text, f.TB_4mACal.Text, f.TB_Trip1Dist.Text, f.TB_Trip2Type.Text})
            Assert.Equal(3, f.CB_Trip2Type.SelectedIndex)
            ' Receive empties the boxes first, so TB_MaxDist is blank right after the click and
            ' fills again only as answers arrive.
            f.B_Receive.PerformClick()
            Assert.Equal("", f.TB_MaxDist.Text)
            Assert.True(WaitFor(Function() f.checkrec() = 0, 15000))
            Assert.Equal("25.00", f.TB_MaxDist.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub LiveReadingShowsDistanceTemperatureCurrentAndTrips()
        Dim sensor = StartSensor("/dev/ttyUSB6")
        Dim f = StartOnPort("/dev/ttyUSB6")
        Try
            ' An empty delay box (TX/RX panel) does not stop the polling.
            f.TB_Delay.Text = "" : f.TB_Milliamp.Text = ""
            ' The current box was blanked above, so this wait needs a new reading rather than the
            ' one already shown.
            Assert.True(WaitFor(Function() f.TB_Milliamp.Text = "Current = 6.67 ma" And f.L_Autosen.Text.StartsWith("Signal"), 3000), f.TB_Milliamp.Text)
            ' StartSensor's default distance of 1524 shows as 5.00 feet in both the normal and the
            ' big distance display.
            Assert.Equal("Distance = 5.00 feet", f.TB_Distance.Text)
            Assert.Equal("Dist: 5.00 ft", f.TB_DistanceBig.Text)
            Assert.Equal("Temperature =  25 C°", f.TB_Temperature.Text)
            Assert.Equal("Signal Strength = 2      (0 to 7  0=best, 7=worst)", f.L_Autosen.Text)
            Assert.Equal("12", f.TB_ViewNoise.Text)
            Assert.Equal("Trip1 Off", f.L_Trip1onoff.Text)
            Assert.Equal("Trip2 On", f.L_Trip2onoff.Text)
            ' A double-click switches the temperature to Fahrenheit: 25 C becomes 25 × 9 / 5 + 32
            ' = 77 F on the next reading.
            DoubleClick(f.TB_Temperature)
            Assert.True(WaitFor(Function() f.TB_Temperature.Text = "Temperature =  77 F°", 3000), f.TB_Temperature.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub VoltageModelInTestViewShowsVoltageAndColourBands()
        ' With model 15 the form shows a voltage in place of the current. The Test view also
        ' colours the distance and temperature boxes.
        Dim sensor = StartSensor("/dev/ttyUSB7", model:=15)
        Dim f = StartOnPort("/dev/ttyUSB7", "Test")
        Try
            Assert.True(WaitFor(Function() f.TB_Milliamp.Text = "Voltage = 0.83 VDC", 3000), f.TB_Milliamp.Text)
            Assert.Equal(ColorTranslator.FromOle(&HC0FFC0), f.TB_Distance.BackColor)
            Assert.Equal(Color.LightCyan, f.TB_Temperature.BackColor)
            ' An empty Max Voltage box reads as 2.5 V.
            f.TB_Sens_Trip.Text = "" : f.TB_Milliamp.Text = ""
            ' With 2.5 V in place of 5 V as the maximum, the same reading is halved: 0.83 becomes
            ' 0.42.
            Assert.True(WaitFor(Function() f.TB_Milliamp.Text = "Voltage = 0.42 VDC", 3000), f.TB_Milliamp.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub SendWritesTheBoxesToTheSensor()
        Dim sensor = StartSensor("/dev/ttyUSB8")
        Dim f = StartOnPort("/dev/ttyUSB8")
        Try
            f.TB_Sensitivity.Text = "60"
            f.TB_MaxDist.Text = "20.00"
            f.B_Send.PerformClick()
            Assert.True(WaitFor(Function() f.TB_Message.Text = "Sending all data!!", 3000))
            ' mode(6) carries the sensitivity of 60 typed into the box above.
            Assert.Equal({23, 208, 60}, {mode(0), mode(1), mode(6)})
            ' After sending, the form receives again. A box reading 60 with checkrec() at 0 shows
            ' the sensor kept the new value; on failure the message lists the boxes, the status
            ' text and the closed message boxes.
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "60" And f.checkrec() = 0, 20000), f.TB_Sensitivity.Text & "|" & f.TB_MaxDist.Text & "|" & f.TB_Units.Text & "|" & f.TB_Message.Text & "|" & String.Join(",", MessageBoxes))
            Assert.Equal("20.00", f.TB_MaxDist.Text)
            ' A pulse count this large makes Send raise the Number to Large message box, which the
            ' closer timer records.
            f.TB_Pulses.Text = "99999999999"
            f.B_Send.PerformClick()
            Assert.True(WaitFor(Function() MessageBoxes.Any(Function(m) m.Contains("Number to Large")), 5000))
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub ASecondSendBeforeTheFirstAnswersAreReadStillReceives()
        Dim sensor = StartSensor("/dev/ttyUSB12")
        Dim f = StartOnPort("/dev/ttyUSB12")
        Try
            ' Each pass waits only until SendFlg returns to 0, so the second send can start while
            ' answers to the first are still unread.
            For sends As Integer = 1 To 2
                f.TB_Sensitivity.Text = "64"
                f.B_Send.PerformClick()
                Assert.True(WaitFor(Function() SendFlg = 0, 5000))
            Next
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "64", 20000), f.TB_Sensitivity.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub UnitsListSendsTheUnitsAndRelabelsTheRanges()
        Dim sensor = StartSensor("/dev/ttyUSB9")
        Dim f = StartOnPort("/dev/ttyUSB9")
        Try
            ' List index 2 sends units code 3 (index + 1) and relabels the ranges in millimetres.
            ' The 1.00 ft of blanking then reads back as 305 mm.
            f.CB_Units.SelectedIndex = 2
            Assert.True(WaitFor(Function() f.L_Blanking.Text = "Blanking (243-7620mm)" And f.checkrec() = 0, 20000), f.L_Blanking.Text)
            Assert.True(WaitFor(Function() f.TB_Distance.Text = "Distance = 1524 mm", 3000), f.TB_Distance.Text)
            Assert.Equal("3", f.TB_Units.Text)
            Assert.Equal("305", f.TB_Blanking.Text)
            ' Reset returns the sensor to units code 1, so distances show in feet again.
            f.B_Reset_Renamed.PerformClick()
            Assert.True(WaitFor(Function() f.TB_Units.Text = "1" And f.checkrec() = 0, 20000), f.TB_Units.Text)
            Assert.True(WaitFor(Function() f.TB_Distance.Text = "Distance = 5.00 feet", 3000), f.TB_Distance.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub APortWhereNothingAnswersShowsACommunicationError()
        Dim profile As String = Nothing
        ' In silent mode the sensor process answers nothing. The port still opens from the cfg
        ' index at start, and the form must report the error within eight seconds.
        Dim sensor = StartSensor("/dev/ttyUSB10", silent:=True)
        Dim f = StartForm(profile, "False", PortIndex("/dev/ttyUSB10"), "0", "565", "583")
        Try
            Assert.True(WaitFor(Function() f.TB_Message.Text = "Communication Error!!!", 8000), f.TB_Message.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub TripTypeListSetsTheTripTypeBox()
        Dim profile As String = Nothing
        Dim f = StartForm(profile)
        Try
            ' The trip type box takes the list index unchanged, so index 4 gives 4.
            f.CB_Trip1Type.SelectedIndex = 4
            Assert.Equal("4", f.TB_Trip1Type.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheParameterBoxes()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "Eng", "565", "583")
        Try
            f.TB_Blanking.Text = "1.00"
            f.TB_Sens_Trip.Text = "1"
            f.TB_Trip2Type.Text = "3"
            ' Clear blanks the parameter boxes, except TB_Sens_Trip, which it sets to 0.
            f.B_Clear.PerformClick()
            Assert.Equal({"", "0", ""}, {f.TB_Blanking.Text, f.TB_Sens_Trip.Text, f.TB_Trip2Type.Text})
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
