Imports I2000SWR
Imports I2000SWR.I2000SWDataSetTableAdapters

''' <summary>
''' Tests that drive Form1 against the product database named by DatabaseLoc. Several change shared
''' module values or the database file itself, so each restores what it changed in a Finally block.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Starts Form1 in the given view (no port) and selects the product of that model once the
    ''' first tick has let selections load.
    ''' </summary>
    Private Function StartWithProduct(ByVal view As String, ByVal model As String, Optional ByVal port As String = "-1") As Form1
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", port, view, "565", "583")
        ' A product can only be selected once startup reaches 1, so the test waits up to 3000 ms
        ' before touching CB_Product.
        Assert.True(WaitFor(Function() startup = 1, 3000))
        ' Clearing the selection first makes the next assignment a real change, so the selection
        ' handler runs even if the model was already selected.
        f.CB_Product.SelectedIndex = -1
        f.CB_Product.SelectedIndex = f.CB_Product.FindStringExact(model)
        Return f
    End Function

    <Fact>
    Public Sub ProductListIsFilledFromTheProductQuery()
        Dim profile As String = Nothing
        Dim f = StartForm(profile, "False", "-1", "Test", "565", "583")
        Try
            ' GetItemText compares the shown names rather than the bound items, and the order
            ' expected is the query's order, which is not alphabetical.
            Assert.Equal({"IRU-2003", "IRU-2002", "IRU-6429"}, f.CB_Product.Items.Cast(Of Object)().Select(Function(i) f.CB_Product.GetItemText(i)).ToArray())
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SelectingAProductLoadsItsRow()
        Dim f = StartWithProduct("Test", "IRU-6429")
        Try
            Assert.True(f.P_SenLoaded.Visible)
            Assert.Equal("(IRU-6429)", f.TB_SetupType.Text)
            ' The selection copies the row into the shared parm array; this checks its key, its
            ' M2K name and the entries at indices 61 to 63.
            Assert.Equal({"3", "M2K-6429", "Factory defaults, 0-5 V", "0", "15"}, {parm(0), parm(1), parm(61), parm(62), parm(63)})
            ' A database that can't be read shows the error and keeps no values of the last product.
            DatabaseLoc = "/nonexistent/I2000SW.db"
            f.CB_Product.SelectedIndex = f.CB_Product.FindStringExact("IRU-2003")
            ' The parentheses wrap an empty product name, which shows that the failed load cleared
            ' the name instead of keeping IRU-6429's.
            Assert.Equal("()", f.TB_SetupType.Text)
            Assert.NotEmpty(MessageBoxes)
            f.B_HighTest.PerformClick()
            ' The high-test instruction then shows 0.05 feet rather than a distance taken from
            ' IRU-6429's row, which confirms that the old values were dropped.
            Assert.Contains("lower than 0.05 feet", f.L_Comments.Text)
        Finally
            DatabaseLoc = "I2000SW.db"
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LoadSetupAndLoadDefaultsFillTheBoxesInEng()
        Dim f = StartWithProduct("Eng", "IRU-2003")
        Try
            f.B_LoadSet.PerformClick()
            ' The row's unit code 1 is feet, so distances show two decimals and CB_Units selects
            ' index 0.
            Assert.Equal({"1", "1.00", "50", "1", "10", "5.00"}, {f.TB_Units.Text, f.TB_Blanking.Text, f.TB_Sensitivity.Text, f.TB_Sens_Trip.Text, f.TB_Pulses.Text, f.TB_Trip1Dist.Text})
            Assert.Equal(0, f.CB_Units.SelectedIndex)
            ' Loading defaults overwrites only these four boxes, so Units and Trip1Dist are not
            ' checked again.
            f.B_LoadDef.PerformClick()
            Assert.Equal({"0.80", "60", "0", "12"}, {f.TB_Blanking.Text, f.TB_Sensitivity.Text, f.TB_Sens_Trip.Text, f.TB_Pulses.Text})
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TestStepsLoadTheirValuesShowTheInstructionsAndSend()
        Dim sensor = StartSensor("/dev/ttyUSB11", model:=15)
        Dim f = StartWithProduct("Test", "IRU-6429", PortIndex("/dev/ttyUSB11"))
        Try
            ' checkrec() returning 0 is taken as every parameter having arrived. The wait allows
            ' 20 s because the replies come over the serial link.
            Assert.True(WaitFor(Function() f.checkrec() = 0, 20000), "no parameters received")
            f.B_LowTest.PerformClick()
            Assert.Equal({"40", "8", "1.00", "1"}, {f.TB_Sensitivity.Text, f.TB_Pulses.Text, f.TB_Blanking.Text, f.TB_Units.Text})
            Assert.StartsWith("LOW TEST Settings.", f.L_Comments.Text)
            f.B_HighTest.PerformClick()
            Assert.Equal({"100", "20", "1.00"}, {f.TB_Sensitivity.Text, f.TB_Pulses.Text, f.TB_Blanking.Text})
            Assert.Contains("Track a target (hand) lower than 1.2 feet", f.L_Comments.Text)
            f.B_PotTest.PerformClick()
            Assert.Equal({"20", "0"}, {f.TB_Pulses.Text, f.TB_Sens_Trip.Text})
            f.B_Defaults.PerformClick()
            Assert.Equal("DEFAULTS WERE SENT FOR" & vbCrLf & "IRU-6429" & vbCrLf & "Factory defaults, 0-5 V", f.L_Comments.Text)
            f.B_SetupParm.PerformClick()
            Assert.Equal("Setup for: (IRU-6429)", f.TB_SetupType.Text)
            Assert.False(f.L_IT.Visible)
            ' The setup values reach the sensor and come back.
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "" Or f.TB_Sensitivity.Text = "0", 5000))
            Assert.True(WaitFor(Function() f.TB_Sensitivity.Text = "70" And f.checkrec() = 0, 20000), f.TB_Sensitivity.Text)
            Assert.Equal("15", f.TB_Pulses.Text)
        Finally
            f.Dispose()
            StopSensor(sensor)
        End Try
    End Sub

    <Fact>
    Public Sub FinalTestLeadsThroughLowHighPotDefaults()
        Dim f = StartWithProduct("Test", "IRU-2003")
        Try
            ' Lists the names of the visible step buttons in order, so each check below confirms
            ' that exactly one step is offered.
            Dim shown = Function() String.Join(",", {f.B_LowTest, f.B_HighTest, f.B_PotTest, f.B_Defaults, f.B_SetupParm}.Where(Function(b) b.Visible).Select(Function(b) b.Name))
            f.CBX_FinalTest.Checked = True
            Assert.Equal("B_LowTest", shown())
            f.B_LowTest.PerformClick()
            Assert.Equal("B_HighTest", shown())
            f.B_HighTest.PerformClick()
            Assert.Equal("B_PotTest", shown())
            f.B_PotTest.PerformClick()
            Assert.Equal("B_Defaults", shown())
            f.B_Defaults.PerformClick()
            ' After defaults the sequence starts again at the low test, and B_SetupParm is not
            ' shown at any step.
            Assert.Equal("B_LowTest", shown())
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ProductsAddedAndChangedThroughTheAdapterShowInTheList()
        ' The database beside the test binaries is backed up before any change and copied back at
        ' the end, so the added row does not outlast the test.
        Dim db = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "I2000SW.db")
        File.Copy(db, db & ".bak", True)
        Try
            ' DatabaseLoc and the adapter name the file relatively, so the current directory must
            ' be the output folder.
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim adapter As New ProductTableAdapter()
            Dim row = Enumerable.Repeat(Of Object)("1", 58)
            Dim insert = adapter.GetType().GetMethod("Insert")
            Assert.Equal(1, insert.Invoke(adapter, New Object() {4, "M2K-7435", "IRU-7435"}.Concat(row).ToArray()))
            ' Reflection finds the Update overload by its 121 parameters: 60 new values, the key
            ' 4, then 60 original values.
            Dim update = adapter.GetType().GetMethods().Single(Function(m) m.Name = "Update" And m.GetParameters().Length = 121)
            Dim changed = New Object() {"M2K-7435", "IRU-7435 B"}.Concat(row)
            Dim original = New Object() {"M2K-7435", "IRU-7435"}.Concat(row)
            ' Matching key and original values renames the product, so one row changes.
            Assert.Equal(1, update.Invoke(adapter, changed.Concat({4}).Concat(original).ToArray()))
            ' An update whose original values no longer match changes nothing.
            Assert.Equal(0, update.Invoke(adapter, changed.Concat({4}).Concat(original).ToArray()))
            ' The renamed product is listed and loads from the same file.
            Dim f = StartWithProduct("Test", "IRU-7435 B")
            Try
                Assert.True(f.P_SenLoaded.Visible)
                Assert.Equal("(IRU-7435 B)", f.TB_SetupType.Text)
            Finally
                f.Dispose()
            End Try
        Finally
            File.Copy(db & ".bak", db, True)
        End Try
    End Sub

End Class
