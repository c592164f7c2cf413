' ScreenData decodes one received record and shows it on the form. moderec(2) selects the record
' type, moderec(3) and moderec(4) usually hold a high and low byte, and moderec(5) holds an extra
' byte. Settings records fill their text boxes and set recgood at their own type number, and
' record types 44 and 45 update the live distance, temperature, signal and trip displays. Values
' are converted with the shared units and IruModel fields, so records 37 and 47, which set those
' fields, change how later records are shown. The two click handlers only close the form or set
' the send flags.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub ScreenData(ByVal s As String)
        Dim ua As String
        Dim ent, temp As Integer
        Dim temp1 As Double
        ' Type codes of 63 and above return at once, before anything is logged or displayed.
        If moderec(2) >= 63 Then
            Exit Sub
        End If
        ' Record types 44 and 45 are not appended to RTB_Rec. Every other type below 63 is
        ' appended, including types that later fall into Case Else.
        If moderec(2) < 44 Or moderec(2) > 45 Then
            RTB_Rec.Text &= s
        End If

        Select Case moderec(2)
            Case 1
                ' When CheckData is positive, each settings case compares the received bytes with
                ' the matching mode entries and turns the box white on a match. Otherwise it
                ' leaves the colour unchanged. For two-byte values the low byte may be equal or
                ' one below mode, so a rounding difference of one count still counts as a match.
                If CheckData > 0 Then
                    If mode(0) = moderec(3) And (mode(1) = moderec(4) Or mode(1) = (moderec(4) + 1)) Then
                        TB_MaxDist.BackColor = Color.White
                    End If
                End If
                ' The two bytes form one 16-bit count. For example, bytes 2 and 88 give 512 + 88 =
                ' 600, which counttounit turns into text for the current units and model.
                ent = 256 * moderec(3) + moderec(4)
                TB_MaxDist.Text = counttounit(ent, units, IruModel)
                recgood(1) = 1
            Case Is = 37
                ' The units code set here is used by every later counttounit call in this method,
                ' so distances received before this record use the earlier value.
                TB_Units.Text = moderec(3)
                units = moderec(3)
                ' The combo box is set only when nothing is selected yet, so an existing user
                ' choice is kept. Code 1 maps to index 0, and code 0 would give index -1, which
                ' clears the selection.
                If CB_Units.SelectedIndex < 0 Then
                    CB_Units.SelectedIndex = moderec(3) - 1
                    units = moderec(3)
                End If
                recgood(37) = 1
            Case Is = 13
                If CheckData > 0 Then
                    If mode(4) = moderec(3) And (mode(5) = moderec(4) Or mode(5) = (moderec(4) + 1)) Then
                        TB_Blanking.BackColor = Color.White
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Blanking.Text = counttounit(ent, units, IruModel)
                recgood(13) = 1
            Case Is = 21
                If CheckData > 0 Then
                    If mode(52) = moderec(3) Then
                        TB_Sens_Trip.BackColor = Color.White
                    End If
                End If
                TB_Sens_Trip.Text = moderec(3)
                recgood(21) = 1
            Case Is = 11
                If CheckData > 0 Then
                    If mode(6) = moderec(3) Then
                        ' The yellow highlight depends on TB_Sens_Trip.Text and IruModel. Those
                        ' come from records 21 and 47, so their earlier arrival decides which
                        ' colour is used.
                        If (TB_Sens_Trip.Text = "0") And ((IruModel = 0) Or (IruModel = 2)) Then
                            TB_Sensitivity.BackColor = Color.LightYellow
                        Else
                            TB_Sensitivity.BackColor = Color.White
                        End If
                    End If
                End If
                TB_Sensitivity.Text = moderec(3)
                recgood(11) = 1
            Case Is = 9
                If CheckData > 0 Then
                    If mode(10) = moderec(3) Then
                        TB_Pulses.BackColor = Color.White
                    End If
                End If
                TB_Pulses.Text = moderec(3)
                recgood(9) = 1
            Case Is = 3
                If CheckData > 0 Then
                    If mode(12) = moderec(3) Then
                        TB_GainC.BackColor = Color.White
                    End If
                End If
                TB_GainC.Text = moderec(3)
                recgood(3) = 1
            Case Is = 31
                If CheckData > 0 Then
                    If mode(14) = moderec(3) Then
                        TB_Average.BackColor = Color.White
                    End If
                End If
                TB_Average.Text = moderec(3)
                recgood(31) = 1
            Case Is = 27
                If CheckData > 0 Then
                    If mode(16) = moderec(3) Then
                        If mode(17) = moderec(4) Or mode(17) = (moderec(4) + 1) Then
                            TB_Window.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Window.Text = counttounit(ent, units, IruModel)
                recgood(27) = 1
            Case Is = 29
                If CheckData > 0 Then
                    If mode(18) = moderec(3) Then
                        TB_OOR.BackColor = Color.White
                    End If
                End If
                TB_OOR.Text = moderec(3)
                recgood(29) = 1
            Case Is = 33
                If CheckData > 0 Then
                    If mode(22) = moderec(3) Then
                        TB_SampleRate.BackColor = Color.White
                    End If
                End If
                TB_SampleRate.Text = moderec(3)
                recgood(33) = 1
            Case Is = 15
                If CheckData > 0 Then
                    ' Unlike the distance fields, both bytes must match exactly here, with no
                    ' one-count allowance.
                    If mode(24) = moderec(3) And mode(25) = moderec(4) Then
                        TB_Multiplier.BackColor = Color.White
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                ' The count is read in thousandths. For example, bytes 3 and 232 give 1000, which
                ' is shown as "1.000".
                TB_Multiplier.Text = Format(ent / 1000, "0.000")
                recgood(15) = 1
            Case Is = 25
                If CheckData > 0 Then
                    If mode(26) = moderec(3) Then
                        If mode(27) = moderec(4) Or mode(27) = (moderec(4) + 1) Then
                            TB_Offset.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                ' The raw count is reduced by 11250 before conversion. For example, a raw 11300
                ' becomes 50, and a raw value below 11250 becomes negative.
                ent = ent - 11250
                TB_Offset.Text = counttounit(ent, units, IruModel)
                recgood(25) = 1

            Case Is = 23
                If CheckData > 0 Then
                    If mode(28) = moderec(3) Then
                        TB_TempComp.BackColor = Color.White
                    End If
                End If
                TB_TempComp.Text = moderec(3)
                recgood(23) = 1
            Case Is = 17
                If CheckData > 0 Then
                    If mode(32) = moderec(3) Then
                        If mode(33) = moderec(4) Or mode(33) = (moderec(4) + 1) Then
                            TB_4mASetP.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_4mASetP.Text = counttounit(ent, units, IruModel)
                recgood(17) = 1
            Case Is = 19
                If CheckData > 0 Then
                    If mode(34) = moderec(3) Then
                        If mode(35) = moderec(4) Or mode(35) = (moderec(4) + 1) Then
                            TB_20mASetP.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_20mASetP.Text = counttounit(ent, units, IruModel)
                recgood(19) = 1
            Case Is = 39
                If CheckData > 0 Then
                    If mode(8) = moderec(3) And mode(9) = moderec(4) Then
                        TB_4mACal.BackColor = Color.White
                    End If
                End If
                ' Calibration values are shown as the raw 16-bit count, with no unit conversion.
                TB_4mACal.Text = 256 * moderec(3) + moderec(4)
                recgood(39) = 1
            Case Is = 41
                If CheckData > 0 Then
                    If mode(30) = moderec(3) And mode(31) = moderec(4) Then
                        TB_20mACal.BackColor = Color.White
                    End If
                End If
                TB_20mACal.Text = 256 * moderec(3) + moderec(4)
                recgood(41) = 1

            Case Is = 44
                ent = 256 * moderec(3) + moderec(4)
                ua = counttounit(ent, units, IruModel)

                ' Units 0 and 1 are both shown as feet. Only the feet branch applies the range
                ' colouring.
                If units = 1 Or units = 0 Then
                    distancea = Val(ua)
                    TB_Distance.Text = "Distance = " & ua & " feet"
                    TB_DistanceBig.Text = "Dist: " & ua & " ft"
                    If EngTest = "Test" Or EngTest = "Eng" Then
                        ' An empty blanking box skips the range colouring entirely, so the
                        ' distance colour is left as it was.
                        If TB_Blanking.Text = "" Then
                        Else
                            Try
                                ' The lower limit is blanking + 0.2, but never less than 0.3. For
                                ' example, blanking "1.5" gives 1.7 and "0.1" gives 0.3.
                                ' Non-numeric text throws, and the limit then becomes 0.
                                temp1 = TB_Blanking.Text
                                If temp1 < 0.3 Then
                                    temp1 = 0.3
                                Else
                                    temp1 = TB_Blanking.Text + 0.2
                                End If
                            Catch ex As Exception
                                temp1 = 0
                            End Try
                            ' ua is text and is converted to a number for each comparison. With a
                            ' maximum of 20 and a limit of 1.7, a reading of 10 takes the first
                            ' colour, 3 the second, and 1 the third. A reading of 20 or more falls
                            ' to LightCyan.
                            If Val(ua) < Val(TB_MaxDist.Text) And ua > 5.4 And ua >= temp1 Then
                                TB_Distance.BackColor = Color.Aqua
                                TB_DistanceBig.BackColor = Color.Aqua
                            ElseIf ua < 5.41 And ua >= temp1 Then
                                TB_Distance.BackColor = ColorTranslator.FromOle(&HC0FFC0)
                                TB_DistanceBig.BackColor = ColorTranslator.FromOle(&HC0FFC0)
                            ElseIf ua < temp1 Then
                                TB_Distance.BackColor = ColorTranslator.FromOle(&HC0C0FF)
                                TB_DistanceBig.BackColor = ColorTranslator.FromOle(&HC0C0FF)
                            Else
                                TB_Distance.BackColor = Color.LightCyan
                                TB_DistanceBig.BackColor = Color.LightCyan
                            End If
                        End If
                    End If
                    ' milli is called after every distance update in all three unit branches. It
                    ' is not called for an unknown units value.
                    milli()
                End If
                If units = 2 Then
                    distancea = Val(ua)
                    TB_Distance.Text = "Distance = " & ua & " inches"
                    TB_DistanceBig.Text = "Dist: " & ua & " in"
                    milli()
                End If
                If units = 3 Then
                    distancea = Val(ua)
                    TB_Distance.Text = "Distance = " & ua & " mm"
                    TB_DistanceBig.Text = "Dist: " & ua & "mm"
                    milli()
                End If
                ' distcolor cycles through 0 to 10. After each record it is incremented or wrapped
                ' to 0, so the foreground is dark blue for the five values 0 to 4 and black for
                ' the six values 5 to 10.
                If distcolor >= 10 Then
                    distcolor = 0
                Else
                    distcolor = distcolor + 1
                End If
                If distcolor >= 5 Then
                    TB_Distance.ForeColor = Color.Black
                Else
                    TB_Distance.ForeColor = Color.DarkBlue
                End If

                ' The temperature byte carries an offset of 40. For example, 65 gives 25 °C, and
                ' in Test or Eng mode a value outside 18 to 34 turns the box red.
                temp = moderec(5) - 40
                If EngTest = "Test" Or EngTest = "Eng" Then
                    If temp < 18 Or temp > 34 Then
                        TB_Temperature.BackColor = Color.Red
                    Else
                        TB_Temperature.BackColor = Color.LightCyan
                    End If
                End If
                If TempCF = 0 Then
                    TB_Temperature.Text = "Temperature = " & Str(temp) & " C°"
                Else
                    ' temp is an Integer, so the Fahrenheit result is rounded on assignment. For
                    ' example, 21 °C gives 69.8, which is stored as 70. Str puts a leading space
                    ' before positive numbers.
                    temp = temp * (9 / 5) + 32
                    TB_Temperature.Text = "Temperature = " & Str(temp) & " F°"
                End If
                ' RecFlg is set to 2 while no blanking value has been shown yet, that is, while
                ' record 13 has not filled TB_Blanking.
                If TB_Blanking.Text = "" Then
                    RecFlg = 2
                End If
            Case Is = 45
                ' The signal label depends on the gain mode already in TB_GainC, which comes from
                ' record 3. Only mode 1 shows the strength byte. That byte is clamped to 7 in
                ' moderec itself, so a received 9 is shown and kept as 7.
                If Val(TB_GainC.Text) = 1 Then
                    If moderec(4) > 7 Then moderec(4) = 7
                    ua = moderec(4)
                    L_Autosen.Text = "Signal Strength = " & ua & "      (0 to 7  0=best, 7=worst)"
                End If
                If Val(TB_GainC.Text) = 0 Then
                    L_Autosen.Text = "Default"
                End If
                If Val(TB_GainC.Text) = 2 Then
                    L_Autosen.Text = "Hard Target"
                End If
                If Val(TB_GainC.Text) = 3 Then
                    L_Autosen.Text = "Soft Target"
                End If
                TB_ViewNoise.Text = moderec(3)

                ' Bit 0 of the extra byte drives the Trip1 indicator and bit 1 drives Trip2. For
                ' example, a value of 2 shows Trip1 Off and Trip2 On.
                If (moderec(5) And &H1) > 0 Then
                    L_Trip1onoff.BackColor = ColorTranslator.FromOle(&HFF00)
                    L_Trip1onoff.Text = "Trip1 On"
                Else
                    L_Trip1onoff.BackColor = Color.Red
                    L_Trip1onoff.Text = "Trip1 Off"
                End If
                If (moderec(5) And &H2) > 0 Then
                    L_Trip2onoff.BackColor = ColorTranslator.FromOle(&HFF00)
                    L_Trip2onoff.Text = "Trip2 On"
                Else
                    L_Trip2onoff.BackColor = Color.Red
                    L_Trip2onoff.Text = "Trip2 Off"
                End If
            Case Is = 47
                If CheckData > 0 Then
                    If mode(36) = moderec(3) Then
                        TB_SetNoise.BackColor = Color.White
                    End If
                End If
                ' IruModel is taken from the low byte of this record. It changes every later
                ' counttounit result and the yellow checks in cases 11 and 49.
                IruModel = moderec(4)
                TB_SetNoise.Text = moderec(3)
                recgood(47) = 1
            Case Is = 49
                If CheckData > 0 Then
                    If mode(40) = moderec(3) Then
                        If mode(41) = moderec(4) Or mode(41) = (moderec(4) + 1) Then
                            ' For model 2 with a trip sensitivity of "0", a matching trip distance
                            ' is marked yellow instead of white.
                            If TB_Sens_Trip.Text = "0" And (IruModel = 2) Then
                                TB_Trip1Dist.BackColor = Color.LightYellow
                            Else
                                TB_Trip1Dist.BackColor = Color.White
                            End If
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Trip1Dist.Text = counttounit(ent, units, IruModel)
                recgood(49) = 1
            Case Is = 51
                If CheckData > 0 Then
                    If mode(42) = moderec(3) Then
                        If mode(43) = moderec(4) Or mode(43) = (moderec(4) + 1) Then
                            TB_Trip1Wind.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Trip1Wind.Text = counttounit(ent, units, IruModel)
                recgood(51) = 1
            Case Is = 53
                If CheckData > 0 Then
                    If mode(44) = moderec(3) Then
                        TB_Trip1Type.BackColor = Color.White
                    End If
                End If
                TB_Trip1Type.Text = moderec(3)
                ' The received byte is used directly as the combo index, so it must lie within the
                ' items of CB_Trip1Type.
                CB_Trip1Type.SelectedIndex = moderec(3)
                recgood(53) = 1
            Case Is = 55
                If CheckData > 0 Then
                    If mode(46) = moderec(3) Then
                        If mode(47) = moderec(4) Or mode(47) = (moderec(4) + 1) Then
                            TB_Trip2Dist.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Trip2Dist.Text = counttounit(ent, units, IruModel)
                recgood(55) = 1
            Case Is = 57
                If CheckData > 0 Then
                    If mode(48) = moderec(3) Then
                        If mode(49) = moderec(4) Or mode(49) = (moderec(4) + 1) Then
                            TB_Trip2Wind.BackColor = Color.White
                        End If
                    End If
                End If
                ent = 256 * moderec(3) + moderec(4)
                TB_Trip2Wind.Text = counttounit(ent, units, IruModel)
                recgood(57) = 1
            Case Is = 59
                If CheckData > 0 Then
                    If mode(50) = moderec(3) Then
                        TB_Trip2Type.BackColor = Color.White
                    End If
                End If
                TB_Trip2Type.Text = moderec(3)
                ' The same index rule as Trip1 applies here: moderec(3) must be a valid index of
                ' CB_Trip2Type.
                CB_Trip2Type.SelectedIndex = moderec(3)

                recgood(59) = 1
            Case Else
                ' Unhandled types below 63, such as 0 or 2, are overwritten with &HFF in moderec
                ' itself. Any later code that reads moderec(2) sees &HFF, not the received type.
                moderec(2) = &HFF
                Exit Sub
        End Select
    End Sub

    Private Sub Exit_Renamed_Click(sender As Object, e As EventArgs) Handles Exit_Renamed.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Send_Click(sender As Object, e As EventArgs) Handles B_Send.Click
        ' Nothing is sent here. The click only sets SendFlg to 2, loads timerdelay from numdelay
        ' and recolours the button, leaving the transmission to the code that reads these fields.
        SendFlg = 2
        timerdelay = numdelay
        B_Send.BackColor = Color.PeachPuff
    End Sub


End Class
