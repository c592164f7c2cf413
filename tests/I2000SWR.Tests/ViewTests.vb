Imports I2000SWR

Public Class ViewTests

    ''' <summary>
    ''' The cfg lines hold, in order: the USB flag, the port index, the view (0, Test or Eng), the
    ''' height and the width.
    ''' </summary>
    Private Function Cfg(ByVal profile As String) As String()
        Return File.ReadAllLines(Path.Combine(profile, "I2000SWR.cfg")).Select(Function(l) l.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub StartUsesAGoodCfgAndRewritesABadOne()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "0", "600", "700")
        Try
            ' Height 600 and width 700 are used as they stand, giving Size(700, 600).
            Assert.Equal(New Size(700, 600), f.Size)
            Assert.False(f.CBX_USB.Checked)
        Finally
            f.Dispose()
        End Try
        ' Port index 99 makes this cfg bad. The form rewrites it with defaults, keeping the
        ' unticked USB flag, and opens in the normal view despite Test.
        f = StartForm(profile, "False", "99", "Test", "600", "700")
        Try
            Assert.Equal({"False", "-1", "0", "565", "583"}, Cfg(profile))
            Assert.False(f.P_Test.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HiddenSwitchSavesTheViewForTheNextStart()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        ' The hidden switch is a pair of label clicks. Units then TempComp writes Test as the
        ' third cfg line, and Units then Trip2Type writes Eng.
        Click(f.L_Units)
        Click(f.L_TempComp)
        Assert.Equal("Test", Cfg(profile)(2))
        Click(f.L_Units)
        Click(f.L_Trip2Type)
        Assert.Equal("Eng", Cfg(profile)(2))
        f.Dispose()
        ' Cfg(profile) is read before StartForm assigns a new folder, so the saved lines are
        ' copied into the new profile.
        f = StartForm(profile, Cfg(profile))
        Try
            Assert.True(f.P_Eng.Visible And f.P_Test.Visible And f.P_TXRX.Visible And f.B_BigDist.Visible)
            Click(f.L_Units)
            Click(f.L_TempComp)
            f.Dispose()
            f = StartForm(profile, Cfg(profile))
            ' In the Test view the form opens 800 wide, while the height stays at 565.
            Assert.Equal(New Size(800, 565), f.Size)
            Assert.True(f.P_Test.Visible And f.B_BigDist.Visible)
            Assert.False(f.P_Eng.Visible)
            Click(f.L_Units)
            Click(f.L_Units)
            ' Two Units clicks in a row write 0, the normal view.
            Assert.Equal("0", Cfg(profile)(2))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ParameterFilesSaveAndLoadTheTwentySixBoxes()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            Dim boxes = {f.TB_Units, f.TB_Blanking, f.TB_Sensitivity, f.TB_Sens_Trip, f.TB_Pulses, f.TB_GainC, f.TB_Average, f.TB_Window, f.TB_OOR, f.TB_SampleRate, f.TB_Multiplier, f.TB_Offset, f.TB_TempComp, f.TB_MaxDist, f.TB_ViewNoise, f.TB_SetNoise, f.TB_4mASetP, f.TB_20mASetP, f.TB_4mACal, f.TB_20mACal, f.TB_Trip1Dist, f.TB_Trip1Wind, f.TB_Trip1Type, f.TB_Trip2Dist, f.TB_Trip2Wind, f.TB_Trip2Type}
            ' The boxes get 10 to 35, except the three tied to lists, which get valid codes: units
            ' 2, Trip1 type 4 and Trip2 type 1.
            Dim values = Enumerable.Range(0, 26).Select(Function(i) CStr(i + 10)).ToArray()
            values(0) = "2" : values(22) = "4" : values(25) = "1"
            For i = 0 To 25
                boxes(i).Text = values(i)
            Next
            Dim file1 = Path.Combine(profile, "parms.txt")
            ' Saving into a folder that does not exist raises a message box, and the test goes on.
            f.SaveAllValues(Path.Combine(profile, "missing", "parms.txt"))
            Assert.NotEmpty(MessageBoxes)
            MessageBoxes.Clear()
            f.SaveAllValues(file1)
            Assert.Equal(values, File.ReadAllLines(file1))
            f.clearall()
            f.LoadAllValues(file1)
            Assert.Equal(values, boxes.Select(Function(b) b.Text).ToArray())
            ' Units code 2 selects list index 1, while each trip type selects its own number.
            Assert.Equal({1, 4, 1}, {f.CB_Units.SelectedIndex, f.CB_Trip1Type.SelectedIndex, f.CB_Trip2Type.SelectedIndex})
            ' A short file loads the lines it has; the other boxes keep their text.
            File.WriteAllLines(file1, {"3", "5"})
            f.LoadAllValues(file1)
            ' TB_Sensitivity keeps 12 (index 2 plus 10) from the earlier load, and the short file
            ' raises a message box.
            Assert.Equal({"3", "5", "12"}, {f.TB_Units.Text, f.TB_Blanking.Text, f.TB_Sensitivity.Text})
            Assert.NotEmpty(MessageBoxes)
            ' A unit that is not a number stops before the lists are set.
            File.WriteAllLines(file1, {"x"}.Concat(values.Skip(1).Select(Function(v) "9")))
            f.CB_Units.SelectedIndex = -1
            f.LoadAllValues(file1)
            Assert.Equal({"x", "9"}, {f.TB_Units.Text, f.TB_Trip2Type.Text})
            ' Every box is loaded, but the lists are left alone, so Trip2 keeps index 1 from the
            ' earlier load despite type 9.
            Assert.Equal(1, f.CB_Trip2Type.SelectedIndex)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HelpPanelsOpenAndClose()
        Dim profile As String = Nothing
        Dim f = StartForm(profile)
        Try
            ' Each group holds a menu item, its panel and the panel's close button. The panel must
            ' show after the menu click and hide after the button click.
            For Each p In {({f.MI_QuickStart, f.P_QuickStart, f.B_CloseQSG}), ({f.MI_Wiring, f.P_Wiring, f.B_CloseW}), ({f.MI_About, f.P_About, f.B_About})}
                DirectCast(p(0), ToolStripMenuItem).PerformClick()
                Assert.True(DirectCast(p(1), Panel).Visible, DirectCast(p(1), Panel).Name)
                DirectCast(p(2), Button).PerformClick()
                Assert.False(DirectCast(p(1), Panel).Visible, DirectCast(p(1), Panel).Name)
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ExitButtonAndFileExitEndTheProgram()
        Dim profile As String = Nothing
        Dim f = StartForm(profile)
        f.Exit_Renamed.PerformClick()
        Assert.True(f.IsDisposed)
        f = StartForm(profile)
        f.MI_Exit.PerformClick()
        Assert.True(f.IsDisposed)
        ' Neither way of ending the form raises a message box.
        Assert.Empty(MessageBoxes)
    End Sub

    <Fact>
    Public Sub BigDistanceButtonTogglesTheBigDisplay()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "Test", "565", "583")
        Try
            ' Big shows the large distance box and relabels the button Small; a second click
            ' undoes both.
            f.B_BigDist.PerformClick()
            Assert.True(f.TB_DistanceBig.Visible)
            Assert.Equal("Small", f.B_BigDist.Text)
            f.B_BigDist.PerformClick()
            Assert.False(f.TB_DistanceBig.Visible)
            Assert.Equal("Big", f.B_BigDist.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EngModelListSetsTitleFieldsAndRanges()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "Eng", "565", "583")
        Try
            Pump(500)
            ' Feet units and an empty Max Voltage box set the label texts checked below.
            f.CB_Units.SelectedIndex = 0
            ' An empty Max Voltage box gives the 2.5 V labels.
            f.TB_Sens_Trip.Text = ""
            Dim titles As New List(Of String)
            For i = 0 To f.CB_ENG_Model.Items.Count - 1
                ' Each model index sets the window title; indices 7 to 9 share the same title.
                f.CB_ENG_Model.SelectedIndex = i
                titles.Add(f.Text)
                If i = 0 Then Assert.False(f.TB_Trip1Dist.Visible)
                If i = 11 Then Assert.Equal({"Max Distance (2-8ft)", "Blanking (0.25-8ft)"}, {f.L_MaxDist.Text, f.L_Blanking.Text})
                If i = 15 Then Assert.Equal({"Max Voltage (1=5V 0=2.5V)", "2.5 VDC Set Point (0-30ft)"}, {f.L_Sens_Trip.Text, f.L_20mASet.Text})
                If i = 30 Then Assert.False(f.TB_Blanking.Visible)
            Next
            Assert.Equal({"IRU-2003", "IRU-2125 or IRU-2425", "IRU-2002", "IRU-2123 or IRU-2423", "IRU-2125OP", "IRU-3133", "IRU-3135 or IRU-3435", "IRU-2009", "IRU-2009", "IRU-2009",
                          "IRU-5113", "IRU-5115", "IRU-5119", "IRU-6423", "IRU-6425", "IRU-6429", "IRU-7423", "IRU-7425", "IRU-7439", "IRU-8423", "IRU-8425", "IRU-8429", "IRU-9423",
                          "IRU-9425", "IRU-9429", "OEM-5110", "OEM-6120", "IRU-3435 50FT", "IRU-5123", "IRU-5125", "MPE", "IRU-3433 50FT"}, titles.ToArray())
            f.CB_ENG_Model.SelectedIndex = 0
            ' Model 0 hides the trip fields, and ticking IRU2005 shows them again.
            f.CBX_IRU2005.Checked = True
            Assert.True(f.TB_Trip1Dist.Visible And f.CB_Trip2Type.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TxRxPanelOpensAfterElevenLogoClicks()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "0", "565", "583")
        Try
            ' Ten clicks leave the panel hidden, and the eleventh opens it.
            For i = 1 To 10
                Click(f.PictureBox1)
            Next
            Assert.False(f.P_TXRX.Visible)
            Click(f.PictureBox1)
            Assert.True(f.P_TXRX.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
