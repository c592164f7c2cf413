' Adapts a tester form to the selected sensor model and loads product settings from a database
' into its input boxes. iru starts from a fully visible, generically labelled layout, then runs a
' chain of independent model checks that set the window title and distance limits and hide or move
' fields. It ends by passing those limits to unitslabel, which converts them to the current units
' and writes the range labels. Picking a product reads one database row into the shared parm
' array. The load buttons and the low test then copy fixed parm indexes into the boxes and set
' units, SendFlg and recgood(37).
Imports System.IO.Ports
Imports System.Data.Odbc

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    Sub iru()
        ' OEMC is cleared on every call, so it stays 1 only while an OEM model (25, 26 or 32) is
        ' selected.
        OEMC = 0
        ' Feet values used when no model block assigns limits, as for model codes 2, 7 and 30 or
        ' any unmatched code. unitslabel then shows, for example, "Blanking (0.8-30ft)".
        Dim MaxDist As Double = 30.0
        Dim MinDist As Double = 0.8
        Dim MaxCalDist As Double = 10.0
        ' These labels are reset on each call because some model blocks rewrite them, such as the
        ' 1-22Hz sample rate, "5 Volt Calibrate" and "Max Voltage". Without the reset, switching
        ' models would keep the previous model's text.
        L_SampleRate.Text = "Sample Rate (1-50Hz or Max)"
        TB_Milliamp.Visible = True
        L_20mACal.Text = "20 MA Calibrate (0-65534)"
        L_Sens_Trip.Text = "Sens/Trip Control (0=man-1=prog"
        L_4mASet.Text = " 0 VDC Set Point (0-35ft)"
        L_20mASet.Text = "20 VDC Set Point (0-35ft)"

        ' Every toggled field is shown first, so the model blocks only need to hide what does not
        ' apply.
        TB_Sens_Trip.Visible = True
        L_Sens_Trip.Visible = True
        TB_4mASetP.Visible = True
        L_4mASet.Visible = True
        TB_20mASetP.Visible = True
        L_20mASet.Visible = True
        TB_4mACal.Visible = True
        L_4mACal.Visible = True
        TB_20mACal.Visible = True
        L_20mACal.Visible = True
        TB_Trip1Dist.Visible = True
        L_Trip1Dist.Visible = True
        TB_Trip1Wind.Visible = True
        L_Trip1Wind.Visible = True
        TB_Trip1Type.Visible = True
        L_Trip1Type.Visible = True
        CB_Trip1Type.Visible = True
        TB_Trip2Dist.Visible = True
        L_Trip2Dist.Visible = True
        TB_Trip2Wind.Visible = True
        L_Trip2Wind.Visible = True
        TB_Trip2Type.Visible = True
        L_Trip2Type.Visible = True
        CB_Trip2Type.Visible = True
        L_Trip1onoff.Visible = True
        L_Trip2onoff.Visible = True
        TB_Milliamp.Visible = True
        TB_Blanking.Visible = True
        L_Blanking.Visible = True
        TB_Average.Visible = True
        L_Average.Visible = True
        TB_Window.Visible = True
        L_Window.Visible = True
        TB_OOR.Visible = True
        L_OOR.Visible = True
        TB_SampleRate.Visible = True
        L_SampleRate.Visible = True
        ' When CBX_IRU2005 is checked, no model block runs and unitslabel is not called. Only the
        ' reset above takes effect, so the title and the range labels from the last unitslabel
        ' call stay as they were.
        If CBX_IRU2005.Checked = True Then

        Else

            If IruModel = 0 Or IruModel = 10 Then ' IRU-5113 IRU-2003 Non programmable 
                Me.Text = "IRU-2003"
                MaxDist = 25.0
                MinDist = 0.8
                MaxCalDist = 10.0

                If IruModel = 10 Then
                    Me.Text = "IRU-5113"
                    L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
                    MaxDist = 10.0
                    MinDist = 0.25
                    MaxCalDist = 5.0
                End If
                TB_Trip1Dist.Visible = False
                L_Trip1Dist.Visible = False
                TB_Trip1Wind.Visible = False
                L_Trip1Wind.Visible = False
                TB_Trip1Type.Visible = False
                L_Trip1Type.Visible = False
                CB_Trip1Type.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip1onoff.Visible = False
                L_Trip2onoff.Visible = False
            End If
            If IruModel = 1 Then ' IRU-2125
                Me.Text = "IRU-2125 or IRU-2425"
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            If IruModel = 11 Then ' IRU-5115
                Me.Text = "IRU-5115"
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
                MaxDist = 8.0
                MinDist = 0.3
                MaxCalDist = 2.0
            End If
            If IruModel = 14 Then ' IRU-6425
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
                Me.Text = "IRU-6425"
            End If
            If IruModel = 17 Then ' IRU-7425
                MaxDist = 100.0
                MinDist = 1.25
                MaxCalDist = 10.0
                Me.Text = "IRU-7425"
            End If
            If IruModel = 20 Then ' IRU-8425
                MaxDist = 35.0
                MinDist = 1.0
                MaxCalDist = 10.0
                Me.Text = "IRU-8425"
            End If
            If IruModel = 23 Then ' IRU-9425
                MaxDist = 35.0
                MinDist = 0.6
                MaxCalDist = 10.0
                Me.Text = "IRU-9425"
            End If
            If IruModel = 29 Then ' IRU-5125
                Me.Text = "IRU-5125"
                MaxDist = 8.0
                MinDist = 0.25
                MaxCalDist = 2.0
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
            End If

            If IruModel = 1 Or IruModel = 11 Or IruModel = 14 Or IruModel = 17 Or IruModel = 20 Or IruModel = 23 Or IruModel = 29 Then
                TB_Sens_Trip.Visible = False
                L_Sens_Trip.Visible = False
            End If
            ' Model 2 keeps the 30/0.8/10 defaults and hides the analog set points, calibration
            ' fields, milliamp box and the whole second trip. Trip 1 stays visible.
            If IruModel = 2 Then ' IRU-2002
                Me.Text = "IRU-2002"
                TB_4mASetP.Visible = False
                L_4mASet.Visible = False
                TB_20mASetP.Visible = False
                L_20mASet.Visible = False
                TB_4mACal.Visible = False
                L_4mACal.Visible = False
                TB_20mACal.Visible = False
                L_20mACal.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip2onoff.Visible = False
                TB_Milliamp.Visible = False
            End If
            If IruModel = 3 Then ' IRU-2123
                Me.Text = "IRU-2123 or IRU-2423"
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            If IruModel = 4 Then ' IRU-2125OP
                Me.Text = "IRU-2125OP"
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            If IruModel = 5 Then ' IRU-3133
                Me.Text = "IRU-3133"
                MaxDist = 35.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            If IruModel = 10 Then ' IRU-5113
                Me.Text = "IRU-5113"
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
                MaxDist = 8.0
                MinDist = 0.3
                MaxCalDist = 2.0
            End If
            If IruModel = 13 Then ' IRU-6423
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
                Me.Text = "IRU-6423"
            End If
            If IruModel = 16 Then ' IRU-7423
                MaxDist = 100.0
                MinDist = 1.25
                MaxCalDist = 10.0
                Me.Text = "IRU-7423"
            End If
            If IruModel = 19 Then ' IRU-8423
                MaxDist = 35.0
                MinDist = 1.0
                MaxCalDist = 10.0
                Me.Text = "IRU-8423"
            End If
            If IruModel = 22 Then ' IRU-9423
                MaxDist = 35.0
                MinDist = 0.6
                MaxCalDist = 10.0
                Me.Text = "IRU-9423"
            End If
            If IruModel = 28 Then ' IRU-5123
                Me.Text = "IRU-5123"
                MaxDist = 8.0
                MinDist = 0.25
                MaxCalDist = 2.0
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
            End If
            If IruModel = 31 Then ' IRU-3433 50FT
                Me.Text = "IRU-3433 50FT"
                MaxDist = 50.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If

            If IruModel = 3 Or IruModel = 4 Or IruModel = 5 Or IruModel = 10 Or IruModel = 13 Or IruModel = 16 Or IruModel = 19 Or IruModel = 22 Or IruModel = 28 Or IruModel = 31 Then
                TB_Sens_Trip.Visible = False
                L_Sens_Trip.Visible = False
                TB_Trip1Dist.Visible = False
                L_Trip1Dist.Visible = False
                TB_Trip1Wind.Visible = False
                L_Trip1Wind.Visible = False
                TB_Trip1Type.Visible = False
                L_Trip1Type.Visible = False
                CB_Trip1Type.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip1onoff.Visible = False
                L_Trip2onoff.Visible = False
            End If

            ' Models 6 and 27 hide only Sens/Trip and so keep both trips visible.
            If IruModel = 6 Then ' IRU-3135 3435
                Me.Text = "IRU-3135 or IRU-3435"
                MaxDist = 35.0
                MinDist = 1.0
                MaxCalDist = 10.0
                TB_Sens_Trip.Visible = False
                L_Sens_Trip.Visible = False
            End If
            If IruModel = 27 Then ' IRU-3435 50FT
                Me.Text = "IRU-3435 50FT"
                MaxDist = 50.0
                MinDist = 1.0
                MaxCalDist = 10.0
                TB_Sens_Trip.Visible = False
                L_Sens_Trip.Visible = False
            End If
            ' Model 7 hides the analog set points, calibration fields and milliamp box, but keeps
            ' both trips, with the 30/0.8/10 defaults.
            If IruModel = 7 Then ' IRU-2009
                Me.Text = "IRU-2009"
                TB_4mASetP.Visible = False
                L_4mASet.Visible = False
                TB_20mASetP.Visible = False
                L_20mASet.Visible = False
                TB_4mACal.Visible = False
                L_4mACal.Visible = False
                TB_20mACal.Visible = False
                L_20mACal.Visible = False
                TB_Milliamp.Visible = False
            End If
            If IruModel = 12 Then
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
                MaxDist = 8.0
                MinDist = 0.3
                MaxCalDist = 2.0
                Me.Text = "IRU-5119"
            End If
            If IruModel = 15 Then ' IRU6429
                MaxDist = 30.0
                MinDist = 1
                MaxCalDist = 10
                Me.Text = "IRU-6429"
            End If
            If IruModel = 18 Then ' IRU7439
                MaxDist = 35.0
                MinDist = 1
                MaxCalDist = 10
                Me.Text = "IRU-7439"
            End If
            If IruModel = 21 Then ' IRU8429
                MaxDist = 35.0
                MinDist = 1
                MaxCalDist = 10
                Me.Text = "IRU-8429"
            End If
            If IruModel = 24 Then ' IRU9429
                MaxDist = 35.0
                MinDist = 0.6
                MaxCalDist = 10
                Me.Text = "IRU-9429"
            End If
            ' The voltage-output models reuse the Sens/Trip box as the 5 V / 2.5 V selector. It is
            ' moved to a new position, and its label is rewritten to show the new meaning.
            ' unitslabel recognises the same five codes and reads this box to pick the 5 V or 2.5
            ' V set-point text.
            If IruModel = 12 Or IruModel = 15 Or IruModel = 18 Or IruModel = 21 Or IruModel = 24 Then
                L_20mACal.Text = "5 Volt Calibrate (0-4096)"
                ' The moved positions are not restored in the reset at the top of iru.
                TB_Sens_Trip.Location = New Point(500, 147)
                L_Sens_Trip.Location = New Point(292, 147)
                L_Sens_Trip.Text = "Max Voltage (1=5V 0=2.5V)"
                TB_4mACal.Visible = False
                L_4mACal.Visible = False

                TB_Trip1Dist.Visible = False
                L_Trip1Dist.Visible = False
                TB_Trip1Wind.Visible = False
                L_Trip1Wind.Visible = False
                TB_Trip1Type.Visible = False
                L_Trip1Type.Visible = False
                CB_Trip1Type.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip1onoff.Visible = False
                L_Trip2onoff.Visible = False

            End If
            If IruModel = 11 Then
                Me.Text = "IRU-5115"
                L_SampleRate.Text = "Sample Rate (1-22Hz or Max)"
                MaxDist = 8.0
                MinDist = 0.25
                MaxCalDist = 2.0
            End If
            ' The OEM models only set the title and limits here. The shared block below does the
            ' hiding and sets OEMC.
            If IruModel = 25 Then
                Me.Text = "OEM-5110"
                MaxDist = 8.0
                MinDist = 0.25
                MaxCalDist = 5.0

            End If
            If IruModel = 26 Then
                Me.Text = "OEM-6120"
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            If IruModel = 32 Then
                Me.Text = "OEM-7110"
                MaxDist = 25.0
                MinDist = 1.0
                MaxCalDist = 10.0
            End If
            ' The OEM models hide every analog, calibration and trip field and set OEMC to 1.
            If IruModel = 25 Or IruModel = 26 Or IruModel = 32 Then
                OEMC = 1
                TB_Milliamp.Visible = False
                TB_20mACal.Visible = False
                L_20mACal.Visible = False
                TB_Sens_Trip.Visible = False
                L_Sens_Trip.Visible = False
                TB_4mASetP.Visible = False
                L_4mASet.Visible = False
                TB_20mASetP.Visible = False
                L_20mASet.Visible = False
                TB_4mACal.Visible = False
                L_4mACal.Visible = False
                TB_Trip1Dist.Visible = False
                L_Trip1Dist.Visible = False
                TB_Trip1Wind.Visible = False
                L_Trip1Wind.Visible = False
                TB_Trip1Type.Visible = False
                L_Trip1Type.Visible = False
                CB_Trip1Type.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip1onoff.Visible = False
                L_Trip2onoff.Visible = False

            End If
            ' Model 30 keeps the 30/0.8/10 defaults. It shows Sens/Trip again as the voltage
            ' selector and hides the blanking, averaging, window, out-of-range and sample-rate
            ' fields. It also relabels pulses as "Pulse Width". unitslabel does not treat 30 as a
            ' voltage model, so its set points get the MA labels while L_20mACal keeps the "5 Volt
            ' Calibrate" text set here.
            If IruModel = 30 Then
                Me.Text = "MPE"

                L_20mACal.Text = "5 Volt Calibrate (0-4096)"
                TB_Sens_Trip.Location = New Point(496, 128)
                TB_Sens_Trip.Visible = True
                L_Sens_Trip.Location = New Point(288, 128)
                L_Sens_Trip.Text = "Max Voltage (1=5V 0=2.5V)"
                L_Pulses.Text = "Pulse Width"
                TB_Blanking.Visible = False
                L_Blanking.Visible = False
                TB_Average.Visible = False
                L_Average.Visible = False
                TB_Window.Visible = False
                L_Window.Visible = False
                TB_OOR.Visible = False
                L_OOR.Visible = False
                TB_SampleRate.Visible = False
                L_SampleRate.Visible = False
                TB_Blanking.Visible = False
                L_Blanking.Visible = False
                TB_4mACal.Visible = False
                L_4mACal.Visible = False
                TB_Trip1Dist.Visible = False
                L_Trip1Dist.Visible = False
                TB_Trip1Wind.Visible = False
                L_Trip1Wind.Visible = False
                TB_Trip1Type.Visible = False
                L_Trip1Type.Visible = False
                CB_Trip1Type.Visible = False
                TB_Trip2Dist.Visible = False
                L_Trip2Dist.Visible = False
                TB_Trip2Wind.Visible = False
                L_Trip2Wind.Visible = False
                TB_Trip2Type.Visible = False
                L_Trip2Type.Visible = False
                CB_Trip2Type.Visible = False
                L_Trip1onoff.Visible = False
                L_Trip2onoff.Visible = False
                ' The remaining fields are stacked into one column 24 pixels apart, from y=32 to
                ' y=152. The label sits at x=8 and the box at x=216.
                TB_Sensitivity.Location = New Point(216, 32)
                L_Sensitvity.Location = New Point(8, 32)
                TB_Pulses.Location = New Point(216, 56)
                L_Pulses.Location = New Point(8, 56)
                TB_GainC.Location = New Point(216, 80)
                L_GainC.Location = New Point(8, 80)
                TB_Multiplier.Location = New Point(216, 104)
                L_Multiplier.Location = New Point(8, 104)
                TB_Offset.Location = New Point(216, 128)
                L_Offset.Location = New Point(8, 128)
                TB_TempComp.Location = New Point(216, 152)
                L_TempComp.Location = New Point(8, 152)

            End If
            ' Runs only when a model was processed, so the range labels follow the limits chosen
            ' above in the current units.
            unitslabel(MaxDist, MinDist, MaxCalDist)

        End If
    End Sub

    ''' <summary>
    ''' set settings for titles of parameters based on IRU selection.  Distances, setpoints, ranges, window, blanking etc
    ''' </summary>
    ''' <param name="MaxDistValue"></param>
    ''' <param name="MinDistValue"></param>
    ''' <param name="MaxCalDistValue"></param>
    Public Sub unitslabel(ByVal MaxDistValue As Double, ByVal MinDistValue As Double, ByVal MaxCalDistValue As Double)
        ' Builds range text from feet limits. The units code decides the conversion: 1 keeps feet,
        ' 2 multiplies by 12 for inches, and 3 multiplies by MmPerFoot and truncates to whole
        ' millimetres. For any other code the three values stay 0 and unit stays Nothing, so
        ' labels read like "Window (0-0)".
        Dim MaxDist As Double
        Dim MinDist As Double
        Dim MaxCalDist As Double
        Dim unit As String

        If units = 1 Then
            MaxDist = MaxDistValue
            MinDist = MinDistValue
            MaxCalDist = MaxCalDistValue
            unit = "ft"
        End If
        ' Example for model 1 in inches: 25 ft becomes 300, 1.0 becomes 12 and 10 becomes 120. The
        ' labels then read "Blanking (12-300in)" and "Offset (-120 to +120in)".
        If units = 2 Then
            MaxDist = (MaxDistValue * 12.0)
            MinDist = (MinDistValue * 12.0)
            MaxCalDist = (MaxCalDistValue * 12.0)
            unit = "in"
        End If
        ' Int drops the fractional millimetres, so each limit shown is a whole number and never
        ' above the exact conversion.
        If units = 3 Then
            MaxDist = Int((MaxDistValue * MmPerFoot))
            MinDist = Int((MinDistValue * MmPerFoot))
            MaxCalDist = Int((MaxCalDistValue * MmPerFoot))
            unit = "mm"
        End If
        ' Blanking is shown from the model's minimum distance to its maximum. The window and trip
        ' ranges start at 0.
        L_Blanking.Text = "Blanking (" & MinDist & "-" & MaxDist & unit & ")"
        L_Window.Text = "Window (0-" & MaxDist & unit & ")"


        ' The offset range is symmetric around zero, using the calibration distance on both sides.
        L_Offset.Text = "Offset (-" & MaxCalDist & " to +" & MaxCalDist & unit & ")"


        L_4mASet.Text = "4 MA Set Point (0-" & MaxDist & unit & ")"
        If IruModel = 12 Or IruModel = 15 Or IruModel = 18 Or IruModel = 21 Or IruModel = 24 Then
            L_4mASet.Text = "0 VDC Set Point (0-" & MaxDist & unit & ")"
            ' "1" selects the 5 V labels and any other value, empty or non-numeric text too,
            ' selects 2.5 V.
            If Val(TB_Sens_Trip.Text) = 1.0 Then
                L_20mASet.Text = "5 VDC Set Point (0-" & MaxDist & unit & ")"
                L_20mACal.Text = "5 Volt Calibrate (0-4096)"
            Else
                L_20mASet.Text = "2.5 VDC Set Point (0-" & MaxDist & unit & ")"
                L_20mACal.Text = "2.5 Volt Calibrate (0-4096)"
            End If
        Else
            ' Every other model gets the milliamp labels. This also overwrites the "0 VDC" text
            ' that the reset in iru puts on L_4mASet.
            L_4mASet.Text = "4 MA Set Point (0-" & MaxDist & unit & ")"
            L_20mASet.Text = "20 MA Set Point (0-" & MaxDist & unit & ")"

        End If

        ' The lower end of the max-distance range is the calibration distance, not the minimum
        ' distance. For model 1 in feet this gives "Max Distance (10-25ft)".
        L_MaxDist.Text = "Max Distance (" & MaxCalDist & "-" & MaxDist & unit & ")"

        L_Trip1Dist.Text = "Trip Distance 1 (0-" & MaxDist & unit & ")"
        L_Trip1Wind.Text = "Trip Window 1 (0-" & MaxDist & unit & ")"
        L_Trip2Dist.Text = "Trip Distance 2 (0-" & MaxDist & unit & ")"
        L_Trip2Wind.Text = "Trip Window 2 (0-" & MaxDist & unit & ")"
    End Sub

    ''' <summary>
    ''' read fields into string array from the product database using row based on selected product number from box.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CB_Product_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Product.SelectedIndexChanged

        ' While startup holds 1234 the handler does nothing, so no query runs and parm is left
        ' untouched.
        If startup = 1234 Then

        Else
            ' ts and w are only loop bounds for copying the row's fields into parm.
            Dim ts As Integer = 1
            Dim w As Integer = 0
            Dim mycon As Odbc.OdbcConnection = Nothing
            Try

                ' The connection string is the SQLite3 ODBC driver plus the file path in
                ' DatabaseLoc.
                mycon = New Odbc.OdbcConnection("Driver=SQLite3;Database=" & DatabaseLoc)
                ' SelectedValue is converted to Int32 before being joined into the SQL text, so a
                ' value that cannot convert throws here and goes to the Catch.
                Dim str1 As String = "Select * FROM Product WHERE ProductID = " & Convert.ToInt32(CB_Product.SelectedValue)
                Dim mycmd1 As New OdbcCommand(str1, mycon)
                mycon.Open()
                Dim myreader1 As OdbcDataReader = mycmd1.ExecuteReader
                ' Each returned row's fields are copied into parm at the same index as the column.
                ' If more than one row matches, the last row's values remain. If none matches,
                ' parm keeps the previously loaded product.
                While myreader1.Read

                    ' parm must have room for every column of the Product table. A longer row
                    ' throws IndexOutOfRange, which lands in the Catch.
                    ts = myreader1.FieldCount - 1

                    For w = 0 To ts
                        parm(w) = myreader1.Item(w)

                    Next
                End While

                ' The connection is closed before the form is repainted, so the read does not hold
                ' the database open while the UI updates.
                mycon.Close()
                Me.Refresh()
            Catch ex As Exception
                ' On failure the error is shown and parm is emptied, as before any product was
                ' loaded, so no stale or partly read values are shown or used for tests.
                mycon.Close()
                Array.Clear(parm, 0, parm.Length)
                MsgBox(ex.Message)
            End Try
            ' Index 2 holds the product's setup name. This handler only ever shows P_SenLoaded and
            ' does not hide it when the name is empty.
            If parm(2) <> "" Then
                P_SenLoaded.Visible = True
            End If

            ' The setup name is shown in parentheses even after a failed load, when parm has just
            ' been cleared.
            TB_SetupType.Text = "(" & parm(2) & ")"
        End If

    End Sub
    ''' <summary>
    '''  Loads the Setup values from the array into the TextBox for the T2 to be sent
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub B_LoadSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LoadSet.Click
        ' Fills the boxes from the setup section of parm (indexes 9 to 34) without changing
        ' SendFlg or recgood.
        loadparmSetup()
    End Sub
    ''' <summary>
    ''' Loads the Default values from the array into the TextBox for the T2 to be sent
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub B_LoadDef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LoadDef.Click
        ' Fills the boxes from the default section of parm (indexes 35 to 60).
        loadparmDefault()
    End Sub
    ''' <summary>
    ''' Loads the Setup values from the array into the TextBox for the T2 to be sent
    ''' </summary>
    Sub loadparmSetup()
        'loads the values from the string array into the Txt Boxes
        'Setup Values
        TB_Units.Text = parm(9)
        ' parm(9) holds the units code 1, 2 or 3, and subtracting 1 gives the list index 0, 1 or
        ' 2.
        CB_Units.SelectedIndex = parm(9) - 1
        ' units is set directly from the product row, and unitslabel reads it to convert ranges.
        units = parm(9)
        TB_Blanking.Text = parm(10)
        TB_Sensitivity.Text = parm(11)
        TB_Sens_Trip.Text = parm(12)
        TB_Pulses.Text = parm(13)
        TB_GainC.Text = parm(14)
        TB_Average.Text = parm(15)
        TB_Window.Text = parm(16)
        TB_OOR.Text = parm(17)
        TB_SampleRate.Text = parm(18)
        TB_Multiplier.Text = parm(19)
        TB_Offset.Text = parm(20)
        TB_TempComp.Text = parm(21)
        TB_MaxDist.Text = parm(22)
        TB_ViewNoise.Text = parm(23)
        TB_SetNoise.Text = parm(24)
        TB_4mASetP.Text = parm(25)
        TB_20mASetP.Text = parm(26)
        TB_4mACal.Text = parm(27)
        TB_20mACal.Text = parm(28)

        ' The trip values use the last six setup indexes, 29 to 34, matching the defaults at 55 to
        ' 60.
        TB_Trip1Dist.Text = parm(29)
        TB_Trip1Wind.Text = parm(30)
        TB_Trip1Type.Text = parm(31)
        TB_Trip2Dist.Text = parm(32)
        TB_Trip2Wind.Text = parm(33)
        TB_Trip2Type.Text = parm(34)


    End Sub
    ''' <summary>
    ''' Loads the Default values from the array into the TextBox for the T2 to be sent
    ''' </summary>
    Sub loadparmDefault()
        'Default Values
        TB_Units.Text = parm(35)
        ' The default section starts at index 35 and mirrors the setup layout 26 places later. For
        ' example, default blanking is at 36 and setup blanking is at 10.
        CB_Units.SelectedIndex = parm(35) - 1
        units = parm(35)
        TB_Blanking.Text = parm(36)
        TB_Sensitivity.Text = parm(37)
        TB_Sens_Trip.Text = parm(38)
        TB_Pulses.Text = parm(39)
        TB_GainC.Text = parm(40)
        TB_Average.Text = parm(41)
        TB_Window.Text = parm(42)
        TB_OOR.Text = parm(43)
        TB_SampleRate.Text = parm(44)
        TB_Multiplier.Text = parm(45)
        TB_Offset.Text = parm(46)
        TB_TempComp.Text = parm(47)
        TB_MaxDist.Text = parm(48)
        TB_ViewNoise.Text = parm(49)
        TB_SetNoise.Text = parm(50)
        TB_4mASetP.Text = parm(51)
        TB_20mASetP.Text = parm(52)
        ' Indexes 53 and 54 are not read, so the 4 mA and 20 mA calibration boxes keep whatever
        ' they held before the defaults were loaded.
        TB_Trip1Dist.Text = parm(55)
        TB_Trip1Wind.Text = parm(56)
        TB_Trip1Type.Text = parm(57)
        TB_Trip2Dist.Text = parm(58)
        TB_Trip2Wind.Text = parm(59)
        TB_Trip2Type.Text = parm(60)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
    ''' <summary>
    ''' shows the various buttons for select tests if the final test is not check and hides the select test buttons at that point
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CBX_FinalTest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_FinalTest.CheckedChanged
        ' With final test off, every test and load button is available at once.
        If CBX_FinalTest.Checked = False Then
            B_LowTest.Visible = True
            B_HighTest.Visible = True
            B_PotTest.Visible = True
            B_SetupParm.Visible = True
            B_Defaults.Visible = True
        Else
            ' In final-test mode only the low test can start. B_LowTest_Click hides itself
            ' afterwards and shows the high test, giving a fixed order.
            B_LowTest.Visible = True
            B_HighTest.Visible = False
            B_PotTest.Visible = False
            B_SetupParm.Visible = False
            B_Defaults.Visible = False
            L_Comments.Text = "Click on Low Text Button to start."
        End If
    End Sub
    ''' <summary>
    ''' Load the parameter into the screen and send input parameter to run the setup parameter test.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub B_SetupParm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SetupParm.Click
        ' parm(63) is compared with the selected IruModel code. L_IT is shown whenever the loaded
        ' product's value differs from the model picked on the form.
        If IruModel = parm(63) Then
            L_IT.Visible = False
        Else
            L_IT.Visible = True
        End If

        ' recgood(37) is cleared before the new parameters are loaded, and the low test does the
        ' same.
        recgood(37) = 0
        loadparmSetup()
        TB_SetupType.Text = "Setup for: (" & parm(2) & ")"
        ' SendFlg is set to 1 only after the boxes hold the setup values, so its raised state
        ' always matches what is on screen.
        SendFlg = 1
        L_Comments.Text = "Setup Parameters were loaded." & vbCrLf & vbCrLf & vbCrLf & "Adjust core of the T2"

    End Sub

    ''' <summary>
    ''' load parameter for low test Sensitivity, pulses, and analog setting for sensitivity.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub B_LowTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LowTest.Click
        ' The low test takes sensitivity, pulses and blanking from parm(3), parm(4) and parm(5),
        ' not from the setup section. It reuses the units code from parm(9).
        recgood(37) = 0
        CB_Units.SelectedIndex = parm(9) - 1
        units = parm(9)
        TB_Sensitivity.Text = parm(3)
        TB_Pulses.Text = parm(4)
        TB_Blanking.Text = parm(5)
        ' parm(62) equal to 1 forces the Sens/Trip box to 1. Any other value leaves whatever the
        ' box already held.
        If parm(62) = 1.0 Then
            TB_Sens_Trip.Text = 1
        End If

        If IruModel = parm(63) Then
            L_IT.Visible = False
        Else
            L_IT.Visible = True
        End If
        SendFlg = 1
        ' Both branches show the same instructions. The only difference is that in final-test mode
        ' the low-test button is swapped for the high-test button.
        If CBX_FinalTest.Checked = True Then
            B_LowTest.Visible = False
            B_HighTest.Visible = True
            L_Comments.Text = "LOW TEST Settings. " & vbCrLf & vbCrLf & "Sensitivity=" & TB_Sensitivity.Text & "%  Pulses=" & TB_Pulses.Text & vbCrLf & "Ensure sensor is able to detect the ceiling"
        Else
            L_Comments.Text = "LOW TEST Settings. " & vbCrLf & vbCrLf & "Sensitivity=" & TB_Sensitivity.Text & "%  Pulses=" & TB_Pulses.Text & vbCrLf & "Ensure sensor is able to detect the ceiling"
        End If
    End Sub

End Class
