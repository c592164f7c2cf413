' Runs the operator's test steps and the menu actions of the sensor setup form. The High, Pot and
' Defaults buttons each fill setting boxes, set SendFlg to 1 and write instructions to L_Comments.
' When CBX_FinalTest is checked, each step hides its own button and shows the next one, in the
' order High, then Pot (only when parm(62) is 1), then Defaults, then Low. The Send button only
' sets SendFlg to 2 and reloads timerdelay; nothing in these handlers sends data itself.
' LoadAllValues and SaveAllValues store the 26 setting boxes as plain text, one value per line, in
' one fixed order that both must keep.
Option Explicit On
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ByRef parameters mean a routine bound to this delegate hands the device-detected flag,
    ''' the filled read buffer and the success result back to its caller through the arguments.
    ''' </summary>
    Private Delegate Sub ReadInputReportDelegate(ByVal hidHandle As SafeFileHandle, _
        ByVal readHandle As SafeFileHandle, ByVal writeHandle As SafeFileHandle, _
        ByRef myDeviceDetected As Boolean, ByRef readBuffer() As Byte, _
        ByRef success As Boolean)

#Region " High Test button click "
    ''' <summary>
    ''' Copies units, sensitivity, pulses and blanking from parm into the boxes. CB_Units takes
    ''' parm(9) - 1 because units are stored counting from 1, so parm(9) = 1 selects the first item.
    ''' </summary>
    Private Sub B_HighTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_HighTest.Click
        Dim dd As Double
        recgood(37) = 0
        CB_Units.SelectedIndex = (parm(9) - 1)
        units = parm(9)

        ' L_IT is shown only when IruModel differs from parm(63). The Pot and Defaults steps
        ' repeat this check.
        If IruModel = parm(63) Then
            L_IT.Visible = False
        Else
            L_IT.Visible = True
        End If
        TB_Sensitivity.Text = parm(6)
        TB_Pulses.Text = parm(7)
        TB_Blanking.Text = parm(8)
        ' When parm(62) is 1, Sens/Trip becomes 1, which the Pot step's text calls programmed.
        ' Otherwise the box keeps whatever text it had.
        If parm(62) = 1 Then
            TB_Sens_Trip.Text = 1
        End If
        ' Target distance shown to the technician is the blanking distance plus a margin: 0.05
        ' below 0.3, otherwise 0.2. For example, blanking 0.5 gives 0.7 ft. Val reads an empty
        ' box, as with no product loaded, as 0.
        dd = Val(TB_Blanking.Text)
        ' The boundary falls in the Else branch. Blanking 0.3 gives 0.5, while 0.25 gives 0.3.
        If dd < 0.3 Then
            dd = Val(TB_Blanking.Text) + 0.05
        Else
            dd = Val(TB_Blanking.Text) + 0.2
        End If

        ' Marks the step's values as staged. This is distinct from the value 2 that the Send
        ' button sets.
        SendFlg = 1

        ' In a final test, the next button depends on parm(62): Pot when it is 1, otherwise
        ' Defaults. The message without a final test adds the T2 core adjustment line.
        If CBX_FinalTest.Checked Then
            B_HighTest.Visible = False
            If parm(62) = 1 Then
                B_PotTest.Visible = True
            Else
                B_Defaults.Visible = True
            End If
            L_Comments.Text = "HIGH TEST Settings" & vbCrLf & vbCrLf & _
                "Ensure sensor detects ceiling at approx. 5 ft." & vbCrLf & _
        "Track a target (hand) lower than " & dd & " feet" & vbCrLf & _
                "Ensure sensor will blank out to " & TB_MaxDist.Text & " feet"
        Else
            L_Comments.Text = "HIGH TEST Settings" & vbCrLf & vbCrLf & _
                "Adjust core of the T2 (Skip for FE1000)" & vbCrLf & _
                "Ensure sensor detects ceiling at approx. 5 ft." & vbCrLf & _
            "Track a target (hand) lower than " & dd & " feet" & vbCrLf & _
                    "Ensure sensor will blank out to " & TB_MaxDist.Text & " feet"
        End If

    End Sub
#End Region

#Region " Pot Test button click "
    ''' <summary>
    ''' Forces pulses to 20 and Sens/Trip to 0 (manual, per the message below), so the steps on P1
    ''' that follow apply to the unit.
    ''' </summary>
    Private Sub B_PotTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PotTest.Click
        recgood(37) = 0
        TB_Pulses.Text = 20
        TB_Sens_Trip.Text = 0
        SendFlg = 1

        ' In a final test, the Pot step gives way to Defaults, as in the High step's sequence.
        If CBX_FinalTest.Checked Then
            B_PotTest.Visible = False
            B_Defaults.Visible = True
        End If

        If IruModel = parm(63) Then
            L_IT.Visible = False
        Else
            L_IT.Visible = True
        End If
        L_Comments.Text = "POT TEST" & vbCrLf & vbCrLf & _
        "Changed Sens/Trip Control (0=man-1=prog) to 0, Pulses are 20" & vbCrLf & _
            "Turn P1 fully counter-clockwise." & vbCrLf & _
            "The unit should blank out." & vbCrLf & _
        "Turn P1 to 25% on. Should detect the ceiling." & vbCrLf & _
            "Turn P1 clockwise, should see 5ft & blank out."
    End Sub
#End Region

#Region " Undo All changes "
    ''' <summary>
    ''' Calls loadparmDefault before it checks parm(63) and builds the message from parm(2) and
    ''' parm(61), so those reads see whatever that call leaves in parm.
    ''' </summary>
    Private Sub B_Defaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Defaults.Click
        recgood(37) = 0
        loadparmDefault()
        If IruModel = parm(63) Then
            L_IT.Visible = False
        Else
            L_IT.Visible = True
        End If
        SendFlg = 1
        ' Showing B_LowTest again closes the final-test cycle, so the next unit can start from the
        ' first step.
        If CBX_FinalTest.Checked Then
            B_LowTest.Visible = True
            B_Defaults.Visible = False
        End If
        L_Comments.Text = "DEFAULTS WERE SENT FOR" & vbCrLf & parm(2) & vbCrLf & parm(61)

    End Sub
#End Region

#Region " Trip Type SelectedIndexChanged "
    ''' <summary>
    ''' Mirrors the combo's index into the text box that is saved to file. With no item selected,
    ''' SelectedIndex is -1 and the box gets -1.
    ''' </summary>
    Private Sub CB_Trip1Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Trip1Type.SelectedIndexChanged
        TB_Trip1Type.Text = CB_Trip1Type.SelectedIndex
    End Sub



    Private Sub CB_Trip2Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Trip2Type.SelectedIndexChanged
        TB_Trip2Type.Text = CB_Trip2Type.SelectedIndex
    End Sub
#End Region

#Region " Send button click "
    ''' <summary>
    ''' Only sets flags. The value 2 and the delay reloaded from numdelay are left in the form's
    ''' fields.
    ''' </summary>
    Private Sub B_SendTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SendTest.Click
        SendFlg = 2
        timerdelay = numdelay
    End Sub
#End Region

#Region " Show Send/Receive Panel "
    ''' <summary>
    ''' Every click on the picture is counted, and commtest is never reset here. The 11th click and
    ''' every later one show P_TXRX.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        commtest = commtest + 1
        If commtest > 10 Then
            P_TXRX.Visible = True
        End If
    End Sub

#End Region

#Region " File Menu "
    Private Sub MI_LoadParameters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_LoadParameters.Click
        LoadValues()
    End Sub

    Private Sub MI_SaveParamters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_SaveParamters.Click
        SaveValues()
    End Sub

    ''' <summary>
    ''' Dispose runs before Close, so the form is torn down by the time Close is called.
    ''' </summary>
    Private Sub MI_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Exit.Click
        Dispose()
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' BringToFront lets the help panel overlay the other controls. The close buttons below only
    ''' hide it again.
    ''' </summary>
    Private Sub MI_QuickStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_QuickStart.Click
        P_QuickStart.Visible = True
        P_QuickStart.BringToFront()
    End Sub

    Private Sub B_CloseQSG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CloseQSG.Click
        P_QuickStart.Visible = False
    End Sub

    Private Sub MI_Wiring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Wiring.Click
        P_Wiring.Visible = True
        P_Wiring.BringToFront()
    End Sub

    Private Sub B_CloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CloseW.Click
        P_Wiring.Visible = False
    End Sub

    Private Sub MI_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_About.Click
        P_About.BringToFront()
        ' Centres the panel horizontally at a fixed top of 100. For example, a form 800 wide and a
        ' panel 300 wide give x = 250.
        P_About.Location = New Point((Me.Width / 2) - (P_About.Width / 2), 100)
        P_About.Visible = True
    End Sub

    Private Sub B_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_About.Click
        P_About.Visible = False
    End Sub

#Region " LoadValues "
    ''' <summary>
    ''' The dialog opens in the application's startup folder with the txt filter (index 2)
    ''' preselected. Cancel leaves every box unchanged.
    ''' </summary>
    Private Sub LoadValues()
        Dim fName As String
        Dim OpenFileDialog1 As New OpenFileDialog()

        OpenFileDialog1.Title = "Open File"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        OpenFileDialog1.Filter = "All files (*.*)|*.*|txt files (*.txt)|*.txt"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fName = OpenFileDialog1.FileName
            LoadAllValues(fName)
        End If

    End Sub
    ''' <summary>
    ''' Reads the 26 lines in exactly the order SaveAllValues writes them through file number 1, so
    ''' a file saved by this form loads back into the same boxes.
    ''' </summary>
    Public Sub LoadAllValues(ByVal fn As String)
        Try
            ' Any failure (missing file, fewer than 26 lines, non-numeric unit or trip type) is
            ' shown by the Catch. Boxes read before the failure keep their new text and the rest
            ' keep their old text.
            FileOpen(1, fn, OpenMode.Input)
            TB_Units.Text = LineInput(1)
            TB_Blanking.Text = LineInput(1)
            TB_Sensitivity.Text = LineInput(1)
            TB_Sens_Trip.Text = LineInput(1)
            TB_Pulses.Text = LineInput(1)
            TB_GainC.Text = LineInput(1)
            TB_Average.Text = LineInput(1)
            TB_Window.Text = LineInput(1)
            TB_OOR.Text = LineInput(1)
            TB_SampleRate.Text = LineInput(1)
            TB_Multiplier.Text = LineInput(1)
            TB_Offset.Text = LineInput(1)
            TB_TempComp.Text = LineInput(1)
            TB_MaxDist.Text = LineInput(1)
            TB_ViewNoise.Text = LineInput(1)
            TB_SetNoise.Text = LineInput(1)
            TB_4mASetP.Text = LineInput(1)
            TB_20mASetP.Text = LineInput(1)
            TB_4mACal.Text = LineInput(1)
            TB_20mACal.Text = LineInput(1)
            TB_Trip1Dist.Text = LineInput(1)
            TB_Trip1Wind.Text = LineInput(1)
            TB_Trip1Type.Text = LineInput(1)
            TB_Trip2Dist.Text = LineInput(1)
            TB_Trip2Wind.Text = LineInput(1)
            TB_Trip2Type.Text = LineInput(1)
            FileClose(1)
            ' The units combo is set from the file only when nothing is selected yet; an existing
            ' selection wins. Text "2" gives index 1. Non-numeric text throws into the Catch.
            If CB_Units.SelectedIndex < 0 Then
                CB_Units.SelectedIndex = TB_Units.Text - 1
            End If
            ' Reached only after all 26 lines are read, so a failed load leaves B_Send's colour
            ' unchanged.
            B_Send.BackColor = Color.PeachPuff

            ' The text converts implicitly to an index, and a value outside the list throws into
            ' the Catch. Setting the index raises SelectedIndexChanged, which writes the same
            ' number back into the box.
            CB_Trip1Type.SelectedIndex = TB_Trip1Type.Text
            CB_Trip2Type.SelectedIndex = TB_Trip2Type.Text
        Catch ex As Exception
            ' A short file fails before FileClose above; left open, it would stop every later load.
            FileClose(1)
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region " SaveValues "
    ''' <summary>
    ''' Uses the same folder and filter settings as LoadValues. Cancel writes nothing.
    ''' </summary>
    Private Sub SaveValues()
        Dim fName As String
        Dim SaveFileDialog1 As New SaveFileDialog()

        SaveFileDialog1.InitialDirectory = Application.StartupPath
        SaveFileDialog1.Filter = "All files (*.*)|*.*|txt files (*.txt)|*.txt"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fName = SaveFileDialog1.FileName
            SaveAllValues(fName)
        End If
    End Sub
    ''' <summary>
    ''' Writes the 26 fields in the order LoadAllValues reads them. A failed save shows its error.
    ''' </summary>
    Public Sub SaveAllValues(ByVal fn As String)
        Try
            ' Output mode creates the file or overwrites it. File number 2 keeps it apart from
            ' number 1, which loading uses.
            FileOpen(2, fn, OpenMode.Output)
            PrintLine(2, TB_Units.Text)
            PrintLine(2, TB_Blanking.Text)
            PrintLine(2, TB_Sensitivity.Text)
            PrintLine(2, TB_Sens_Trip.Text)
            PrintLine(2, TB_Pulses.Text)
            PrintLine(2, TB_GainC.Text)
            PrintLine(2, TB_Average.Text)
            PrintLine(2, TB_Window.Text)
            PrintLine(2, TB_OOR.Text)
            PrintLine(2, TB_SampleRate.Text)
            PrintLine(2, TB_Multiplier.Text)
            PrintLine(2, TB_Offset.Text)
            PrintLine(2, TB_TempComp.Text)
            PrintLine(2, TB_MaxDist.Text)
            PrintLine(2, TB_ViewNoise.Text)
            PrintLine(2, TB_SetNoise.Text)
            PrintLine(2, TB_4mASetP.Text)
            PrintLine(2, TB_20mASetP.Text)
            PrintLine(2, TB_4mACal.Text)
            PrintLine(2, TB_20mACal.Text)
            PrintLine(2, TB_Trip1Dist.Text)
            PrintLine(2, TB_Trip1Wind.Text)
            PrintLine(2, TB_Trip1Type.Text)
            PrintLine(2, TB_Trip2Dist.Text)
            PrintLine(2, TB_Trip2Wind.Text)
            PrintLine(2, TB_Trip2Type.Text)
            FileClose(2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region " show IRU2005 items "
    ''' <summary>
    ''' Acts only on the checked state: checking shows the IRU2005 settings, trip controls and their
    ''' labels, and unchecking hides none of them.
    ''' </summary>
    Private Sub CBX_IRU2005_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_IRU2005.CheckedChanged
        If CBX_IRU2005.Checked = True Then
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
        End If
    End Sub
#End Region

End Class
