Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CB_CommPort = New System.Windows.Forms.ComboBox()
        Me.Exit_Renamed = New System.Windows.Forms.Button()
        Me.TB_Temperature = New System.Windows.Forms.TextBox()
        Me.TB_Distance = New System.Windows.Forms.TextBox()
        Me.B_Receive = New System.Windows.Forms.Button()
        Me.B_Reset_Renamed = New System.Windows.Forms.Button()
        Me.B_Send = New System.Windows.Forms.Button()
        Me.L_MessUSB = New System.Windows.Forms.Label()
        Me.CBX_USB = New System.Windows.Forms.CheckBox()
        Me.TB_Message = New System.Windows.Forms.TextBox()
        Me.txtInputReportBufferSize = New System.Windows.Forms.Label()
        Me.lstResults = New System.Windows.Forms.ListBox()
        Me.B_Clear = New System.Windows.Forms.Button()
        Me.CB_Units = New System.Windows.Forms.ComboBox()
        Me.TB_Sens_Trip = New System.Windows.Forms.TextBox()
        Me.TB_Trip2Type = New System.Windows.Forms.TextBox()
        Me.TB_Trip2Wind = New System.Windows.Forms.TextBox()
        Me.TB_Trip2Dist = New System.Windows.Forms.TextBox()
        Me.TB_Trip1Type = New System.Windows.Forms.TextBox()
        Me.TB_Trip1Wind = New System.Windows.Forms.TextBox()
        Me.TB_Trip1Dist = New System.Windows.Forms.TextBox()
        Me.TB_ViewNoise = New System.Windows.Forms.TextBox()
        Me.TB_SetNoise = New System.Windows.Forms.TextBox()
        Me.TB_MaxDist = New System.Windows.Forms.TextBox()
        Me.TB_4mACal = New System.Windows.Forms.TextBox()
        Me.TB_4mASetP = New System.Windows.Forms.TextBox()
        Me.TB_20mASetP = New System.Windows.Forms.TextBox()
        Me.TB_TempComp = New System.Windows.Forms.TextBox()
        Me.TB_Offset = New System.Windows.Forms.TextBox()
        Me.TB_Multiplier = New System.Windows.Forms.TextBox()
        Me.TB_SampleRate = New System.Windows.Forms.TextBox()
        Me.TB_OOR = New System.Windows.Forms.TextBox()
        Me.TB_Window = New System.Windows.Forms.TextBox()
        Me.TB_Average = New System.Windows.Forms.TextBox()
        Me.TB_GainC = New System.Windows.Forms.TextBox()
        Me.TB_Pulses = New System.Windows.Forms.TextBox()
        Me.TB_20mACal = New System.Windows.Forms.TextBox()
        Me.TB_Sensitivity = New System.Windows.Forms.TextBox()
        Me.TB_Blanking = New System.Windows.Forms.TextBox()
        Me.TB_Units = New System.Windows.Forms.TextBox()
        Me.L_Sens_Trip = New System.Windows.Forms.Label()
        Me.L_Trip2Type = New System.Windows.Forms.Label()
        Me.L_Trip2Wind = New System.Windows.Forms.Label()
        Me.L_Trip2Dist = New System.Windows.Forms.Label()
        Me.L_Trip1Type = New System.Windows.Forms.Label()
        Me.L_Trip1Wind = New System.Windows.Forms.Label()
        Me.L_Trip1Dist = New System.Windows.Forms.Label()
        Me.L_ViewNoise = New System.Windows.Forms.Label()
        Me.L_SetNoise = New System.Windows.Forms.Label()
        Me.L_MaxDist = New System.Windows.Forms.Label()
        Me.L_4mACal = New System.Windows.Forms.Label()
        Me.L_4mASet = New System.Windows.Forms.Label()
        Me.L_20mASet = New System.Windows.Forms.Label()
        Me.L_TempComp = New System.Windows.Forms.Label()
        Me.L_Offset = New System.Windows.Forms.Label()
        Me.L_Multiplier = New System.Windows.Forms.Label()
        Me.L_SampleRate = New System.Windows.Forms.Label()
        Me.L_OOR = New System.Windows.Forms.Label()
        Me.L_Window = New System.Windows.Forms.Label()
        Me.L_Average = New System.Windows.Forms.Label()
        Me.L_GainC = New System.Windows.Forms.Label()
        Me.L_Pulses = New System.Windows.Forms.Label()
        Me.L_20mACal = New System.Windows.Forms.Label()
        Me.L_Sensitvity = New System.Windows.Forms.Label()
        Me.L_Blanking = New System.Windows.Forms.Label()
        Me.L_Units = New System.Windows.Forms.Label()
        Me.TB_DistanceBig = New System.Windows.Forms.TextBox()
        Me.L_Autosen = New System.Windows.Forms.Label()
        Me.L_Trip2onoff = New System.Windows.Forms.Label()
        Me.L_Trip1onoff = New System.Windows.Forms.Label()
        Me.TB_Milliamp = New System.Windows.Forms.TextBox()
        Me.B_BigDist = New System.Windows.Forms.Button()
        Me.DateTextBox = New System.Windows.Forms.TextBox()
        Me.TimeTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TB_SetupType = New System.Windows.Forms.TextBox()
        Me.P_Test = New System.Windows.Forms.Panel()
        Me.P_SenLoaded = New System.Windows.Forms.Panel()
        Me.L_IT = New System.Windows.Forms.Label()
        Me.CBX_FinalTest = New System.Windows.Forms.CheckBox()
        Me.B_SendTest = New System.Windows.Forms.Button()
        Me.B_HighTest = New System.Windows.Forms.Button()
        Me.B_SetupParm = New System.Windows.Forms.Button()
        Me.B_LowTest = New System.Windows.Forms.Button()
        Me.B_Defaults = New System.Windows.Forms.Button()
        Me.B_PotTest = New System.Windows.Forms.Button()
        Me.L_Comments = New System.Windows.Forms.Label()
        Me.CB_Product = New System.Windows.Forms.ComboBox()
        Me.ProductQueryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.I2000SWDataSet = New I2000SWR.I2000SWDataSet()
        Me.P_Eng = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_ENG_Model = New System.Windows.Forms.ComboBox()
        Me.CBX_IRU2005 = New System.Windows.Forms.CheckBox()
        Me.B_LoadDef = New System.Windows.Forms.Button()
        Me.B_LoadSet = New System.Windows.Forms.Button()
        Me.Product_QueryTableAdapter = New I2000SWR.I2000SWDataSetTableAdapters.Product_QueryTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CB_Trip1Type = New System.Windows.Forms.ComboBox()
        Me.CB_Trip2Type = New System.Windows.Forms.ComboBox()
        Me.TB_Delay = New System.Windows.Forms.TextBox()
        Me.TB_TX = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.P_TXRX = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RTB_SENT = New System.Windows.Forms.RichTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RTB_Rec = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RTB_RX = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_LoadParameters = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_SaveParamters = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_QuickStart = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Wiring = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.P_About = New System.Windows.Forms.Panel()
        Me.P_NoLogo = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.PB_About = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.B_About = New System.Windows.Forms.Button()
        Me.P_QuickStart = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B_CloseQSG = New System.Windows.Forms.Button()
        Me.P_Wiring = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.B_CloseW = New System.Windows.Forms.Button()
        Me.RTB_USB_NF = New System.Windows.Forms.RichTextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Test.SuspendLayout()
        Me.P_SenLoaded.SuspendLayout()
        CType(Me.ProductQueryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2000SWDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Eng.SuspendLayout()
        Me.P_TXRX.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.P_About.SuspendLayout()
        Me.P_NoLogo.SuspendLayout()
        CType(Me.PB_About, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.P_QuickStart.SuspendLayout()
        Me.P_Wiring.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        '
        'CB_CommPort
        '
        Me.CB_CommPort.FormattingEnabled = True
        Me.CB_CommPort.Location = New System.Drawing.Point(304, 455)
        Me.CB_CommPort.Name = "CB_CommPort"
        Me.CB_CommPort.Size = New System.Drawing.Size(65, 21)
        Me.CB_CommPort.TabIndex = 11
        '
        'Exit_Renamed
        '
        Me.Exit_Renamed.BackColor = System.Drawing.Color.PeachPuff
        Me.Exit_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Exit_Renamed.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Exit_Renamed.Location = New System.Drawing.Point(469, 454)
        Me.Exit_Renamed.Name = "Exit_Renamed"
        Me.Exit_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Exit_Renamed.Size = New System.Drawing.Size(83, 33)
        Me.Exit_Renamed.TabIndex = 430
        Me.Exit_Renamed.Text = "EXIT"
        Me.Exit_Renamed.UseVisualStyleBackColor = False
        '
        'TB_Temperature
        '
        Me.TB_Temperature.AcceptsReturn = True
        Me.TB_Temperature.BackColor = System.Drawing.Color.PeachPuff
        Me.TB_Temperature.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Temperature.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Temperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Temperature.Location = New System.Drawing.Point(12, 386)
        Me.TB_Temperature.MaxLength = 0
        Me.TB_Temperature.Name = "TB_Temperature"
        Me.TB_Temperature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Temperature.Size = New System.Drawing.Size(224, 26)
        Me.TB_Temperature.TabIndex = 438
        Me.TB_Temperature.TabStop = False
        Me.TB_Temperature.Text = "Temperature = 0  C"
        Me.TB_Temperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TB_Temperature, "Double click to switch between C" & Global.Microsoft.VisualBasic.ChrW(176) & " and F" & Global.Microsoft.VisualBasic.ChrW(176) & ".")
        '
        'TB_Distance
        '
        Me.TB_Distance.AcceptsReturn = True
        Me.TB_Distance.BackColor = System.Drawing.Color.PeachPuff
        Me.TB_Distance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Distance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Distance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Distance.Location = New System.Drawing.Point(7, 338)
        Me.TB_Distance.MaxLength = 0
        Me.TB_Distance.Name = "TB_Distance"
        Me.TB_Distance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Distance.Size = New System.Drawing.Size(349, 41)
        Me.TB_Distance.TabIndex = 437
        Me.TB_Distance.TabStop = False
        Me.TB_Distance.Text = "Distance = 0000 mm"
        Me.TB_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Receive
        '
        Me.B_Receive.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Receive.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Receive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Receive.Location = New System.Drawing.Point(77, 455)
        Me.B_Receive.Name = "B_Receive"
        Me.B_Receive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Receive.Size = New System.Drawing.Size(82, 33)
        Me.B_Receive.TabIndex = 427
        Me.B_Receive.Text = "Receive"
        Me.B_Receive.UseVisualStyleBackColor = False
        '
        'B_Reset_Renamed
        '
        Me.B_Reset_Renamed.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Reset_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Reset_Renamed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Reset_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Reset_Renamed.Location = New System.Drawing.Point(165, 455)
        Me.B_Reset_Renamed.Name = "B_Reset_Renamed"
        Me.B_Reset_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Reset_Renamed.Size = New System.Drawing.Size(65, 33)
        Me.B_Reset_Renamed.TabIndex = 429
        Me.B_Reset_Renamed.Text = "Reset"
        Me.B_Reset_Renamed.UseVisualStyleBackColor = False
        '
        'B_Send
        '
        Me.B_Send.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Send.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Send.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Send.Location = New System.Drawing.Point(7, 455)
        Me.B_Send.Name = "B_Send"
        Me.B_Send.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Send.Size = New System.Drawing.Size(64, 33)
        Me.B_Send.TabIndex = 426
        Me.B_Send.Text = "Send"
        Me.B_Send.UseVisualStyleBackColor = False
        '
        'L_MessUSB
        '
        Me.L_MessUSB.BackColor = System.Drawing.Color.White
        Me.L_MessUSB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_MessUSB.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_MessUSB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MessUSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_MessUSB.Location = New System.Drawing.Point(362, 338)
        Me.L_MessUSB.Name = "L_MessUSB"
        Me.L_MessUSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_MessUSB.Size = New System.Drawing.Size(190, 20)
        Me.L_MessUSB.TabIndex = 450
        '
        'CBX_USB
        '
        Me.CBX_USB.AutoSize = True
        Me.CBX_USB.Checked = True
        Me.CBX_USB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_USB.Location = New System.Drawing.Point(384, 455)
        Me.CBX_USB.Name = "CBX_USB"
        Me.CBX_USB.Size = New System.Drawing.Size(48, 17)
        Me.CBX_USB.TabIndex = 463
        Me.CBX_USB.Text = "USB"
        Me.ToolTip1.SetToolTip(Me.CBX_USB, "If USB Not Found: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ensure RST-3002 is Plugged in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Uncheck then" & _
                " recheck USB checkbox.")
        Me.CBX_USB.UseVisualStyleBackColor = True
        '
        'TB_Message
        '
        Me.TB_Message.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Message.Location = New System.Drawing.Point(239, 388)
        Me.TB_Message.Name = "TB_Message"
        Me.TB_Message.Size = New System.Drawing.Size(313, 22)
        Me.TB_Message.TabIndex = 464
        '
        'txtInputReportBufferSize
        '
        Me.txtInputReportBufferSize.BackColor = System.Drawing.Color.White
        Me.txtInputReportBufferSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInputReportBufferSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtInputReportBufferSize.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputReportBufferSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtInputReportBufferSize.Location = New System.Drawing.Point(438, 449)
        Me.txtInputReportBufferSize.Name = "txtInputReportBufferSize"
        Me.txtInputReportBufferSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInputReportBufferSize.Size = New System.Drawing.Size(29, 25)
        Me.txtInputReportBufferSize.TabIndex = 467
        Me.txtInputReportBufferSize.Visible = False
        '
        'lstResults
        '
        Me.lstResults.BackColor = System.Drawing.SystemColors.Window
        Me.lstResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstResults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstResults.HorizontalScrollbar = True
        Me.lstResults.ItemHeight = 14
        Me.lstResults.Location = New System.Drawing.Point(449, 9)
        Me.lstResults.Name = "lstResults"
        Me.lstResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstResults.Size = New System.Drawing.Size(337, 32)
        Me.lstResults.TabIndex = 468
        '
        'B_Clear
        '
        Me.B_Clear.Location = New System.Drawing.Point(204, 26)
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(41, 23)
        Me.B_Clear.TabIndex = 471
        Me.B_Clear.Text = "Clear"
        Me.B_Clear.UseVisualStyleBackColor = True
        '
        'CB_Units
        '
        Me.CB_Units.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Units.Items.AddRange(New Object() {"Feet", "Inches", "mm"})
        Me.CB_Units.Location = New System.Drawing.Point(218, 25)
        Me.CB_Units.Name = "CB_Units"
        Me.CB_Units.Size = New System.Drawing.Size(68, 22)
        Me.CB_Units.TabIndex = 525
        '
        'TB_Sens_Trip
        '
        Me.TB_Sens_Trip.AcceptsReturn = True
        Me.TB_Sens_Trip.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Sens_Trip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Sens_Trip.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Sens_Trip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Sens_Trip.Location = New System.Drawing.Point(220, 99)
        Me.TB_Sens_Trip.MaxLength = 0
        Me.TB_Sens_Trip.Name = "TB_Sens_Trip"
        Me.TB_Sens_Trip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Sens_Trip.Size = New System.Drawing.Size(57, 22)
        Me.TB_Sens_Trip.TabIndex = 523
        Me.TB_Sens_Trip.Text = "0"
        Me.TB_Sens_Trip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip2Type
        '
        Me.TB_Trip2Type.AcceptsReturn = True
        Me.TB_Trip2Type.BackColor = System.Drawing.Color.White
        Me.TB_Trip2Type.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip2Type.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip2Type.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip2Type.Location = New System.Drawing.Point(500, 315)
        Me.TB_Trip2Type.MaxLength = 0
        Me.TB_Trip2Type.Name = "TB_Trip2Type"
        Me.TB_Trip2Type.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip2Type.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip2Type.TabIndex = 522
        Me.TB_Trip2Type.Text = "0"
        Me.TB_Trip2Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip2Wind
        '
        Me.TB_Trip2Wind.AcceptsReturn = True
        Me.TB_Trip2Wind.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Trip2Wind.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip2Wind.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip2Wind.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip2Wind.Location = New System.Drawing.Point(500, 291)
        Me.TB_Trip2Wind.MaxLength = 0
        Me.TB_Trip2Wind.Name = "TB_Trip2Wind"
        Me.TB_Trip2Wind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip2Wind.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip2Wind.TabIndex = 521
        Me.TB_Trip2Wind.Text = "0"
        Me.TB_Trip2Wind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip2Dist
        '
        Me.TB_Trip2Dist.AcceptsReturn = True
        Me.TB_Trip2Dist.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Trip2Dist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip2Dist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip2Dist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip2Dist.Location = New System.Drawing.Point(500, 267)
        Me.TB_Trip2Dist.MaxLength = 0
        Me.TB_Trip2Dist.Name = "TB_Trip2Dist"
        Me.TB_Trip2Dist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip2Dist.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip2Dist.TabIndex = 520
        Me.TB_Trip2Dist.Text = "0"
        Me.TB_Trip2Dist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip1Type
        '
        Me.TB_Trip1Type.AcceptsReturn = True
        Me.TB_Trip1Type.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Trip1Type.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip1Type.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip1Type.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip1Type.Location = New System.Drawing.Point(500, 243)
        Me.TB_Trip1Type.MaxLength = 0
        Me.TB_Trip1Type.Name = "TB_Trip1Type"
        Me.TB_Trip1Type.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip1Type.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip1Type.TabIndex = 519
        Me.TB_Trip1Type.Text = "0"
        Me.TB_Trip1Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip1Wind
        '
        Me.TB_Trip1Wind.AcceptsReturn = True
        Me.TB_Trip1Wind.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Trip1Wind.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip1Wind.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip1Wind.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip1Wind.Location = New System.Drawing.Point(500, 219)
        Me.TB_Trip1Wind.MaxLength = 0
        Me.TB_Trip1Wind.Name = "TB_Trip1Wind"
        Me.TB_Trip1Wind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip1Wind.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip1Wind.TabIndex = 518
        Me.TB_Trip1Wind.Text = "0"
        Me.TB_Trip1Wind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Trip1Dist
        '
        Me.TB_Trip1Dist.AcceptsReturn = True
        Me.TB_Trip1Dist.AcceptsTab = True
        Me.TB_Trip1Dist.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Trip1Dist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Trip1Dist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Trip1Dist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Trip1Dist.Location = New System.Drawing.Point(500, 195)
        Me.TB_Trip1Dist.MaxLength = 0
        Me.TB_Trip1Dist.Name = "TB_Trip1Dist"
        Me.TB_Trip1Dist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Trip1Dist.Size = New System.Drawing.Size(57, 22)
        Me.TB_Trip1Dist.TabIndex = 517
        Me.TB_Trip1Dist.Text = "0"
        Me.TB_Trip1Dist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_ViewNoise
        '
        Me.TB_ViewNoise.AcceptsReturn = True
        Me.TB_ViewNoise.AcceptsTab = True
        Me.TB_ViewNoise.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB_ViewNoise.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ViewNoise.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ViewNoise.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_ViewNoise.Location = New System.Drawing.Point(500, 51)
        Me.TB_ViewNoise.MaxLength = 0
        Me.TB_ViewNoise.Name = "TB_ViewNoise"
        Me.TB_ViewNoise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_ViewNoise.Size = New System.Drawing.Size(57, 22)
        Me.TB_ViewNoise.TabIndex = 510
        Me.TB_ViewNoise.Text = "0"
        Me.TB_ViewNoise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_SetNoise
        '
        Me.TB_SetNoise.AcceptsReturn = True
        Me.TB_SetNoise.BackColor = System.Drawing.SystemColors.Window
        Me.TB_SetNoise.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SetNoise.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SetNoise.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_SetNoise.Location = New System.Drawing.Point(500, 75)
        Me.TB_SetNoise.MaxLength = 0
        Me.TB_SetNoise.Name = "TB_SetNoise"
        Me.TB_SetNoise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_SetNoise.Size = New System.Drawing.Size(57, 22)
        Me.TB_SetNoise.TabIndex = 509
        Me.TB_SetNoise.Text = "0"
        Me.TB_SetNoise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_MaxDist
        '
        Me.TB_MaxDist.AcceptsReturn = True
        Me.TB_MaxDist.BackColor = System.Drawing.Color.White
        Me.TB_MaxDist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_MaxDist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MaxDist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_MaxDist.Location = New System.Drawing.Point(500, 25)
        Me.TB_MaxDist.MaxLength = 0
        Me.TB_MaxDist.Name = "TB_MaxDist"
        Me.TB_MaxDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_MaxDist.Size = New System.Drawing.Size(57, 22)
        Me.TB_MaxDist.TabIndex = 489
        Me.TB_MaxDist.Text = "0"
        Me.TB_MaxDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_4mACal
        '
        Me.TB_4mACal.AcceptsReturn = True
        Me.TB_4mACal.BackColor = System.Drawing.SystemColors.Window
        Me.TB_4mACal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_4mACal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_4mACal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_4mACal.Location = New System.Drawing.Point(500, 147)
        Me.TB_4mACal.MaxLength = 0
        Me.TB_4mACal.Name = "TB_4mACal"
        Me.TB_4mACal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_4mACal.Size = New System.Drawing.Size(57, 22)
        Me.TB_4mACal.TabIndex = 487
        Me.TB_4mACal.Text = "0"
        Me.TB_4mACal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_4mASetP
        '
        Me.TB_4mASetP.AcceptsReturn = True
        Me.TB_4mASetP.BackColor = System.Drawing.SystemColors.Window
        Me.TB_4mASetP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_4mASetP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_4mASetP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_4mASetP.Location = New System.Drawing.Point(500, 99)
        Me.TB_4mASetP.MaxLength = 0
        Me.TB_4mASetP.Name = "TB_4mASetP"
        Me.TB_4mASetP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_4mASetP.Size = New System.Drawing.Size(57, 22)
        Me.TB_4mASetP.TabIndex = 485
        Me.TB_4mASetP.Text = "0"
        Me.TB_4mASetP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_20mASetP
        '
        Me.TB_20mASetP.AcceptsReturn = True
        Me.TB_20mASetP.AcceptsTab = True
        Me.TB_20mASetP.BackColor = System.Drawing.SystemColors.Window
        Me.TB_20mASetP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_20mASetP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_20mASetP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_20mASetP.Location = New System.Drawing.Point(500, 123)
        Me.TB_20mASetP.MaxLength = 0
        Me.TB_20mASetP.Name = "TB_20mASetP"
        Me.TB_20mASetP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_20mASetP.Size = New System.Drawing.Size(57, 22)
        Me.TB_20mASetP.TabIndex = 486
        Me.TB_20mASetP.Text = "0"
        Me.TB_20mASetP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_TempComp
        '
        Me.TB_TempComp.AcceptsReturn = True
        Me.TB_TempComp.BackColor = System.Drawing.SystemColors.Window
        Me.TB_TempComp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TempComp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_TempComp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_TempComp.Location = New System.Drawing.Point(220, 315)
        Me.TB_TempComp.MaxLength = 0
        Me.TB_TempComp.Name = "TB_TempComp"
        Me.TB_TempComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_TempComp.Size = New System.Drawing.Size(57, 22)
        Me.TB_TempComp.TabIndex = 484
        Me.TB_TempComp.Text = "0"
        Me.TB_TempComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Offset
        '
        Me.TB_Offset.AcceptsReturn = True
        Me.TB_Offset.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Offset.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Offset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Offset.Location = New System.Drawing.Point(220, 291)
        Me.TB_Offset.MaxLength = 0
        Me.TB_Offset.Name = "TB_Offset"
        Me.TB_Offset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Offset.Size = New System.Drawing.Size(57, 22)
        Me.TB_Offset.TabIndex = 483
        Me.TB_Offset.Text = "0"
        Me.TB_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Multiplier
        '
        Me.TB_Multiplier.AcceptsReturn = True
        Me.TB_Multiplier.AcceptsTab = True
        Me.TB_Multiplier.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Multiplier.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Multiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Multiplier.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Multiplier.Location = New System.Drawing.Point(220, 267)
        Me.TB_Multiplier.MaxLength = 0
        Me.TB_Multiplier.Name = "TB_Multiplier"
        Me.TB_Multiplier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Multiplier.Size = New System.Drawing.Size(57, 22)
        Me.TB_Multiplier.TabIndex = 482
        Me.TB_Multiplier.Text = "0"
        Me.TB_Multiplier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_SampleRate
        '
        Me.TB_SampleRate.AcceptsReturn = True
        Me.TB_SampleRate.BackColor = System.Drawing.SystemColors.Window
        Me.TB_SampleRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SampleRate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SampleRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_SampleRate.Location = New System.Drawing.Point(220, 243)
        Me.TB_SampleRate.MaxLength = 0
        Me.TB_SampleRate.Name = "TB_SampleRate"
        Me.TB_SampleRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_SampleRate.Size = New System.Drawing.Size(57, 22)
        Me.TB_SampleRate.TabIndex = 481
        Me.TB_SampleRate.Text = "0"
        Me.TB_SampleRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_OOR
        '
        Me.TB_OOR.AcceptsReturn = True
        Me.TB_OOR.BackColor = System.Drawing.SystemColors.Window
        Me.TB_OOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_OOR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_OOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_OOR.Location = New System.Drawing.Point(220, 219)
        Me.TB_OOR.MaxLength = 0
        Me.TB_OOR.Name = "TB_OOR"
        Me.TB_OOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_OOR.Size = New System.Drawing.Size(57, 22)
        Me.TB_OOR.TabIndex = 480
        Me.TB_OOR.Text = "0"
        Me.TB_OOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Window
        '
        Me.TB_Window.AcceptsReturn = True
        Me.TB_Window.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Window.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Window.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Window.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Window.Location = New System.Drawing.Point(220, 195)
        Me.TB_Window.MaxLength = 0
        Me.TB_Window.Name = "TB_Window"
        Me.TB_Window.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Window.Size = New System.Drawing.Size(57, 22)
        Me.TB_Window.TabIndex = 479
        Me.TB_Window.Text = "0"
        Me.TB_Window.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Average
        '
        Me.TB_Average.AcceptsReturn = True
        Me.TB_Average.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Average.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Average.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Average.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Average.Location = New System.Drawing.Point(220, 171)
        Me.TB_Average.MaxLength = 0
        Me.TB_Average.Name = "TB_Average"
        Me.TB_Average.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Average.Size = New System.Drawing.Size(57, 22)
        Me.TB_Average.TabIndex = 478
        Me.TB_Average.Text = "0"
        Me.TB_Average.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_GainC
        '
        Me.TB_GainC.AcceptsReturn = True
        Me.TB_GainC.BackColor = System.Drawing.SystemColors.Window
        Me.TB_GainC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_GainC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GainC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_GainC.Location = New System.Drawing.Point(220, 147)
        Me.TB_GainC.MaxLength = 0
        Me.TB_GainC.Name = "TB_GainC"
        Me.TB_GainC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_GainC.Size = New System.Drawing.Size(57, 22)
        Me.TB_GainC.TabIndex = 477
        Me.TB_GainC.Text = "0"
        Me.TB_GainC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Pulses
        '
        Me.TB_Pulses.AcceptsReturn = True
        Me.TB_Pulses.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Pulses.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Pulses.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Pulses.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Pulses.Location = New System.Drawing.Point(220, 123)
        Me.TB_Pulses.MaxLength = 0
        Me.TB_Pulses.Name = "TB_Pulses"
        Me.TB_Pulses.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Pulses.Size = New System.Drawing.Size(57, 22)
        Me.TB_Pulses.TabIndex = 476
        Me.TB_Pulses.Text = "0"
        Me.TB_Pulses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_20mACal
        '
        Me.TB_20mACal.AcceptsReturn = True
        Me.TB_20mACal.BackColor = System.Drawing.SystemColors.Window
        Me.TB_20mACal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_20mACal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_20mACal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_20mACal.Location = New System.Drawing.Point(500, 171)
        Me.TB_20mACal.MaxLength = 0
        Me.TB_20mACal.Name = "TB_20mACal"
        Me.TB_20mACal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_20mACal.Size = New System.Drawing.Size(57, 22)
        Me.TB_20mACal.TabIndex = 488
        Me.TB_20mACal.Text = "0"
        Me.TB_20mACal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Sensitivity
        '
        Me.TB_Sensitivity.AcceptsReturn = True
        Me.TB_Sensitivity.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Sensitivity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Sensitivity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Sensitivity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Sensitivity.Location = New System.Drawing.Point(220, 75)
        Me.TB_Sensitivity.MaxLength = 0
        Me.TB_Sensitivity.Name = "TB_Sensitivity"
        Me.TB_Sensitivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Sensitivity.Size = New System.Drawing.Size(57, 22)
        Me.TB_Sensitivity.TabIndex = 475
        Me.TB_Sensitivity.Text = "0"
        Me.TB_Sensitivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Blanking
        '
        Me.TB_Blanking.AcceptsReturn = True
        Me.TB_Blanking.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Blanking.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Blanking.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Blanking.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Blanking.Location = New System.Drawing.Point(220, 51)
        Me.TB_Blanking.MaxLength = 0
        Me.TB_Blanking.Name = "TB_Blanking"
        Me.TB_Blanking.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Blanking.Size = New System.Drawing.Size(57, 22)
        Me.TB_Blanking.TabIndex = 474
        Me.TB_Blanking.Text = "0"
        Me.TB_Blanking.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Units
        '
        Me.TB_Units.AcceptsReturn = True
        Me.TB_Units.BackColor = System.Drawing.Color.White
        Me.TB_Units.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Units.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Units.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Units.Location = New System.Drawing.Point(222, 25)
        Me.TB_Units.MaxLength = 0
        Me.TB_Units.Name = "TB_Units"
        Me.TB_Units.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Units.Size = New System.Drawing.Size(12, 22)
        Me.TB_Units.TabIndex = 473
        Me.TB_Units.Text = "0"
        Me.TB_Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_Sens_Trip
        '
        Me.L_Sens_Trip.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Sens_Trip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sens_Trip.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Sens_Trip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Sens_Trip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Sens_Trip.Location = New System.Drawing.Point(12, 99)
        Me.L_Sens_Trip.Name = "L_Sens_Trip"
        Me.L_Sens_Trip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Sens_Trip.Size = New System.Drawing.Size(200, 17)
        Me.L_Sens_Trip.TabIndex = 524
        Me.L_Sens_Trip.Text = "Sens/Trip Control (0=man-1=prog)"
        Me.L_Sens_Trip.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip2Type
        '
        Me.L_Trip2Type.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip2Type.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip2Type.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip2Type.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip2Type.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip2Type.Location = New System.Drawing.Point(292, 315)
        Me.L_Trip2Type.Name = "L_Trip2Type"
        Me.L_Trip2Type.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip2Type.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip2Type.TabIndex = 516
        Me.L_Trip2Type.Text = "Trip Type 2 (0-5)"
        Me.L_Trip2Type.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip2Wind
        '
        Me.L_Trip2Wind.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip2Wind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip2Wind.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip2Wind.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip2Wind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip2Wind.Location = New System.Drawing.Point(292, 291)
        Me.L_Trip2Wind.Name = "L_Trip2Wind"
        Me.L_Trip2Wind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip2Wind.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip2Wind.TabIndex = 515
        Me.L_Trip2Wind.Text = "Trip Window 2 (0-35ft)"
        Me.L_Trip2Wind.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip2Dist
        '
        Me.L_Trip2Dist.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip2Dist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip2Dist.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip2Dist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip2Dist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip2Dist.Location = New System.Drawing.Point(292, 267)
        Me.L_Trip2Dist.Name = "L_Trip2Dist"
        Me.L_Trip2Dist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip2Dist.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip2Dist.TabIndex = 514
        Me.L_Trip2Dist.Text = "Trip Distance 2 (0-35ft)"
        Me.L_Trip2Dist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip1Type
        '
        Me.L_Trip1Type.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip1Type.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip1Type.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip1Type.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip1Type.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip1Type.Location = New System.Drawing.Point(292, 243)
        Me.L_Trip1Type.Name = "L_Trip1Type"
        Me.L_Trip1Type.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip1Type.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip1Type.TabIndex = 513
        Me.L_Trip1Type.Text = "Trip Type 1 (0-5)"
        Me.L_Trip1Type.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip1Wind
        '
        Me.L_Trip1Wind.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip1Wind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip1Wind.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip1Wind.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip1Wind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip1Wind.Location = New System.Drawing.Point(292, 219)
        Me.L_Trip1Wind.Name = "L_Trip1Wind"
        Me.L_Trip1Wind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip1Wind.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip1Wind.TabIndex = 512
        Me.L_Trip1Wind.Text = "Trip Window 1 (0-35ft)"
        Me.L_Trip1Wind.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip1Dist
        '
        Me.L_Trip1Dist.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Trip1Dist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Trip1Dist.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip1Dist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip1Dist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip1Dist.Location = New System.Drawing.Point(292, 195)
        Me.L_Trip1Dist.Name = "L_Trip1Dist"
        Me.L_Trip1Dist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip1Dist.Size = New System.Drawing.Size(202, 17)
        Me.L_Trip1Dist.TabIndex = 511
        Me.L_Trip1Dist.Text = "Trip Distance 1 (0-35ft)"
        Me.L_Trip1Dist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_ViewNoise
        '
        Me.L_ViewNoise.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_ViewNoise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ViewNoise.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_ViewNoise.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ViewNoise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_ViewNoise.Location = New System.Drawing.Point(292, 51)
        Me.L_ViewNoise.Name = "L_ViewNoise"
        Me.L_ViewNoise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_ViewNoise.Size = New System.Drawing.Size(202, 17)
        Me.L_ViewNoise.TabIndex = 508
        Me.L_ViewNoise.Text = "View Noise Level"
        Me.L_ViewNoise.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_SetNoise
        '
        Me.L_SetNoise.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_SetNoise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_SetNoise.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_SetNoise.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_SetNoise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_SetNoise.Location = New System.Drawing.Point(292, 75)
        Me.L_SetNoise.Name = "L_SetNoise"
        Me.L_SetNoise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_SetNoise.Size = New System.Drawing.Size(202, 17)
        Me.L_SetNoise.TabIndex = 507
        Me.L_SetNoise.Text = "Set Noise Threshold (0-100)"
        Me.L_SetNoise.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_MaxDist
        '
        Me.L_MaxDist.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_MaxDist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_MaxDist.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_MaxDist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MaxDist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_MaxDist.Location = New System.Drawing.Point(292, 25)
        Me.L_MaxDist.Name = "L_MaxDist"
        Me.L_MaxDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_MaxDist.Size = New System.Drawing.Size(202, 17)
        Me.L_MaxDist.TabIndex = 504
        Me.L_MaxDist.Text = "Max Distance (5-35ft)"
        Me.L_MaxDist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_4mACal
        '
        Me.L_4mACal.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_4mACal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_4mACal.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_4mACal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_4mACal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_4mACal.Location = New System.Drawing.Point(292, 147)
        Me.L_4mACal.Name = "L_4mACal"
        Me.L_4mACal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_4mACal.Size = New System.Drawing.Size(202, 17)
        Me.L_4mACal.TabIndex = 503
        Me.L_4mACal.Text = "4 MA Calibrate (0-65534)"
        Me.L_4mACal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_4mASet
        '
        Me.L_4mASet.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_4mASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_4mASet.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_4mASet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_4mASet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_4mASet.Location = New System.Drawing.Point(292, 99)
        Me.L_4mASet.Name = "L_4mASet"
        Me.L_4mASet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_4mASet.Size = New System.Drawing.Size(202, 17)
        Me.L_4mASet.TabIndex = 502
        Me.L_4mASet.Text = "4 MA Set Point (0-35ft)"
        Me.L_4mASet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_20mASet
        '
        Me.L_20mASet.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_20mASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_20mASet.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_20mASet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_20mASet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_20mASet.Location = New System.Drawing.Point(292, 123)
        Me.L_20mASet.Name = "L_20mASet"
        Me.L_20mASet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_20mASet.Size = New System.Drawing.Size(202, 17)
        Me.L_20mASet.TabIndex = 501
        Me.L_20mASet.Text = "20 MA Set Point (0-35ft)"
        Me.L_20mASet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_TempComp
        '
        Me.L_TempComp.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_TempComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_TempComp.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_TempComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TempComp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_TempComp.Location = New System.Drawing.Point(12, 315)
        Me.L_TempComp.Name = "L_TempComp"
        Me.L_TempComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_TempComp.Size = New System.Drawing.Size(200, 17)
        Me.L_TempComp.TabIndex = 500
        Me.L_TempComp.Text = "Temp Comp. (0=off-1=on)"
        Me.L_TempComp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Offset
        '
        Me.L_Offset.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Offset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Offset.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Offset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Offset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Offset.Location = New System.Drawing.Point(12, 291)
        Me.L_Offset.Name = "L_Offset"
        Me.L_Offset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Offset.Size = New System.Drawing.Size(200, 17)
        Me.L_Offset.TabIndex = 499
        Me.L_Offset.Text = "Offset (-10ft to +10ft)"
        Me.L_Offset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Multiplier
        '
        Me.L_Multiplier.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Multiplier.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Multiplier.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Multiplier.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Multiplier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Multiplier.Location = New System.Drawing.Point(12, 267)
        Me.L_Multiplier.Name = "L_Multiplier"
        Me.L_Multiplier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Multiplier.Size = New System.Drawing.Size(200, 17)
        Me.L_Multiplier.TabIndex = 498
        Me.L_Multiplier.Text = "Multiplier (0-1.999)"
        Me.L_Multiplier.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_SampleRate
        '
        Me.L_SampleRate.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_SampleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_SampleRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_SampleRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_SampleRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_SampleRate.Location = New System.Drawing.Point(12, 243)
        Me.L_SampleRate.Name = "L_SampleRate"
        Me.L_SampleRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_SampleRate.Size = New System.Drawing.Size(200, 17)
        Me.L_SampleRate.TabIndex = 505
        Me.L_SampleRate.Text = "Sample Rate (1-50Hz or Max)"
        Me.L_SampleRate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_OOR
        '
        Me.L_OOR.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_OOR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OOR.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_OOR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_OOR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_OOR.Location = New System.Drawing.Point(12, 219)
        Me.L_OOR.Name = "L_OOR"
        Me.L_OOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_OOR.Size = New System.Drawing.Size(200, 16)
        Me.L_OOR.TabIndex = 506
        Me.L_OOR.Text = "Out of Range Samples (0-250)"
        Me.L_OOR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Window
        '
        Me.L_Window.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Window.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Window.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Window.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Window.Location = New System.Drawing.Point(12, 195)
        Me.L_Window.Name = "L_Window"
        Me.L_Window.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Window.Size = New System.Drawing.Size(200, 17)
        Me.L_Window.TabIndex = 497
        Me.L_Window.Text = "Window (0-5ft)"
        Me.L_Window.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Average
        '
        Me.L_Average.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Average.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Average.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Average.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Average.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Average.Location = New System.Drawing.Point(12, 171)
        Me.L_Average.Name = "L_Average"
        Me.L_Average.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Average.Size = New System.Drawing.Size(200, 17)
        Me.L_Average.TabIndex = 496
        Me.L_Average.Text = "Average (1-32)"
        Me.L_Average.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_GainC
        '
        Me.L_GainC.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_GainC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_GainC.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_GainC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GainC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_GainC.Location = New System.Drawing.Point(12, 147)
        Me.L_GainC.Name = "L_GainC"
        Me.L_GainC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_GainC.Size = New System.Drawing.Size(200, 17)
        Me.L_GainC.TabIndex = 495
        Me.L_GainC.Text = "Gain Control (0-3)"
        Me.L_GainC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Pulses
        '
        Me.L_Pulses.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Pulses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pulses.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Pulses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Pulses.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Pulses.Location = New System.Drawing.Point(12, 123)
        Me.L_Pulses.Name = "L_Pulses"
        Me.L_Pulses.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Pulses.Size = New System.Drawing.Size(200, 17)
        Me.L_Pulses.TabIndex = 494
        Me.L_Pulses.Text = "Pulses (0-20)"
        Me.L_Pulses.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_20mACal
        '
        Me.L_20mACal.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_20mACal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_20mACal.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_20mACal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_20mACal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_20mACal.Location = New System.Drawing.Point(292, 171)
        Me.L_20mACal.Name = "L_20mACal"
        Me.L_20mACal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_20mACal.Size = New System.Drawing.Size(202, 17)
        Me.L_20mACal.TabIndex = 493
        Me.L_20mACal.Text = "20 MA Calibrate (0-65534)"
        Me.L_20mACal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Sensitvity
        '
        Me.L_Sensitvity.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.L_Sensitvity.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Sensitvity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sensitvity.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Sensitvity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Sensitvity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Sensitvity.Location = New System.Drawing.Point(12, 75)
        Me.L_Sensitvity.Name = "L_Sensitvity"
        Me.L_Sensitvity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Sensitvity.Size = New System.Drawing.Size(200, 17)
        Me.L_Sensitvity.TabIndex = 492
        Me.L_Sensitvity.Text = "Sensitivity (0-100)"
        Me.L_Sensitvity.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Blanking
        '
        Me.L_Blanking.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Blanking.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Blanking.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Blanking.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Blanking.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Blanking.Location = New System.Drawing.Point(12, 51)
        Me.L_Blanking.Name = "L_Blanking"
        Me.L_Blanking.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Blanking.Size = New System.Drawing.Size(200, 17)
        Me.L_Blanking.TabIndex = 491
        Me.L_Blanking.Text = "Blanking (1-10ft)"
        Me.L_Blanking.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Units
        '
        Me.L_Units.BackColor = System.Drawing.Color.PaleTurquoise
        Me.L_Units.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Units.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Units.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Units.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Units.Location = New System.Drawing.Point(12, 25)
        Me.L_Units.Name = "L_Units"
        Me.L_Units.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Units.Size = New System.Drawing.Size(200, 17)
        Me.L_Units.TabIndex = 490
        Me.L_Units.Text = "Units "
        Me.L_Units.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_DistanceBig
        '
        Me.TB_DistanceBig.AcceptsReturn = True
        Me.TB_DistanceBig.BackColor = System.Drawing.Color.LightCyan
        Me.TB_DistanceBig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_DistanceBig.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_DistanceBig.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_DistanceBig.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_DistanceBig.Location = New System.Drawing.Point(810, 439)
        Me.TB_DistanceBig.MaxLength = 0
        Me.TB_DistanceBig.Name = "TB_DistanceBig"
        Me.TB_DistanceBig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_DistanceBig.Size = New System.Drawing.Size(595, 118)
        Me.TB_DistanceBig.TabIndex = 526
        Me.TB_DistanceBig.TabStop = False
        Me.TB_DistanceBig.Text = "Distance = 0 mm"
        Me.TB_DistanceBig.Visible = False
        '
        'L_Autosen
        '
        Me.L_Autosen.BackColor = System.Drawing.Color.LightCyan
        Me.L_Autosen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Autosen.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Autosen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Autosen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Autosen.Location = New System.Drawing.Point(239, 420)
        Me.L_Autosen.Name = "L_Autosen"
        Me.L_Autosen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Autosen.Size = New System.Drawing.Size(315, 26)
        Me.L_Autosen.TabIndex = 527
        '
        'L_Trip2onoff
        '
        Me.L_Trip2onoff.BackColor = System.Drawing.Color.White
        Me.L_Trip2onoff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Trip2onoff.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip2onoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip2onoff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip2onoff.Location = New System.Drawing.Point(432, 365)
        Me.L_Trip2onoff.Name = "L_Trip2onoff"
        Me.L_Trip2onoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip2onoff.Size = New System.Drawing.Size(64, 17)
        Me.L_Trip2onoff.TabIndex = 529
        Me.L_Trip2onoff.Text = "Trip2 Off"
        Me.L_Trip2onoff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_Trip1onoff
        '
        Me.L_Trip1onoff.BackColor = System.Drawing.Color.White
        Me.L_Trip1onoff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Trip1onoff.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_Trip1onoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Trip1onoff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Trip1onoff.Location = New System.Drawing.Point(362, 365)
        Me.L_Trip1onoff.Name = "L_Trip1onoff"
        Me.L_Trip1onoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Trip1onoff.Size = New System.Drawing.Size(64, 17)
        Me.L_Trip1onoff.TabIndex = 528
        Me.L_Trip1onoff.Text = "Trip1 Off"
        Me.L_Trip1onoff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Milliamp
        '
        Me.TB_Milliamp.AcceptsReturn = True
        Me.TB_Milliamp.BackColor = System.Drawing.Color.PeachPuff
        Me.TB_Milliamp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Milliamp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Milliamp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Milliamp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Milliamp.Location = New System.Drawing.Point(12, 420)
        Me.TB_Milliamp.MaxLength = 0
        Me.TB_Milliamp.Name = "TB_Milliamp"
        Me.TB_Milliamp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Milliamp.Size = New System.Drawing.Size(224, 26)
        Me.TB_Milliamp.TabIndex = 530
        Me.TB_Milliamp.TabStop = False
        Me.TB_Milliamp.Text = "Current = 0 ma"
        Me.TB_Milliamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_BigDist
        '
        Me.B_BigDist.ForeColor = System.Drawing.Color.Black
        Me.B_BigDist.Location = New System.Drawing.Point(504, 365)
        Me.B_BigDist.Name = "B_BigDist"
        Me.B_BigDist.Size = New System.Drawing.Size(48, 23)
        Me.B_BigDist.TabIndex = 532
        Me.B_BigDist.Text = "Big"
        Me.B_BigDist.Visible = False
        '
        'DateTextBox
        '
        Me.DateTextBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.DateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateTextBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTextBox.Location = New System.Drawing.Point(79, 494)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(152, 13)
        Me.DateTextBox.TabIndex = 534
        Me.DateTextBox.Text = "TextBox11"
        '
        'TimeTextBox
        '
        Me.TimeTextBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TimeTextBox.Location = New System.Drawing.Point(7, 494)
        Me.TimeTextBox.Name = "TimeTextBox"
        Me.TimeTextBox.Size = New System.Drawing.Size(64, 13)
        Me.TimeTextBox.TabIndex = 533
        Me.TimeTextBox.Text = "TextBox7"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(448, 493)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 536
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Contoso Sensing, Inc.")
        '
        'TB_SetupType
        '
        Me.TB_SetupType.AcceptsReturn = True
        Me.TB_SetupType.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_SetupType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_SetupType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SetupType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SetupType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_SetupType.Location = New System.Drawing.Point(3, 40)
        Me.TB_SetupType.MaxLength = 0
        Me.TB_SetupType.Name = "TB_SetupType"
        Me.TB_SetupType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_SetupType.Size = New System.Drawing.Size(224, 19)
        Me.TB_SetupType.TabIndex = 439
        Me.TB_SetupType.TabStop = False
        Me.TB_SetupType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TB_SetupType, "Double click to switch between C" & Global.Microsoft.VisualBasic.ChrW(176) & " and F" & Global.Microsoft.VisualBasic.ChrW(176) & ".")
        '
        'P_Test
        '
        Me.P_Test.Controls.Add(Me.P_SenLoaded)
        Me.P_Test.Controls.Add(Me.TB_SetupType)
        Me.P_Test.Controls.Add(Me.CB_Product)
        Me.P_Test.Location = New System.Drawing.Point(563, 27)
        Me.P_Test.Name = "P_Test"
        Me.P_Test.Size = New System.Drawing.Size(231, 496)
        Me.P_Test.TabIndex = 537
        Me.P_Test.Visible = False
        '
        'P_SenLoaded
        '
        Me.P_SenLoaded.Controls.Add(Me.L_IT)
        Me.P_SenLoaded.Controls.Add(Me.CBX_FinalTest)
        Me.P_SenLoaded.Controls.Add(Me.B_SendTest)
        Me.P_SenLoaded.Controls.Add(Me.B_HighTest)
        Me.P_SenLoaded.Controls.Add(Me.B_SetupParm)
        Me.P_SenLoaded.Controls.Add(Me.B_LowTest)
        Me.P_SenLoaded.Controls.Add(Me.B_Defaults)
        Me.P_SenLoaded.Controls.Add(Me.B_PotTest)
        Me.P_SenLoaded.Controls.Add(Me.L_Comments)
        Me.P_SenLoaded.Location = New System.Drawing.Point(0, 76)
        Me.P_SenLoaded.Name = "P_SenLoaded"
        Me.P_SenLoaded.Size = New System.Drawing.Size(231, 421)
        Me.P_SenLoaded.TabIndex = 440
        Me.P_SenLoaded.Visible = False
        '
        'L_IT
        '
        Me.L_IT.AutoSize = True
        Me.L_IT.BackColor = System.Drawing.Color.Red
        Me.L_IT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IT.Location = New System.Drawing.Point(6, 262)
        Me.L_IT.Name = "L_IT"
        Me.L_IT.Size = New System.Drawing.Size(221, 20)
        Me.L_IT.TabIndex = 150
        Me.L_IT.Text = "WRONG SENSOR TYPE!!!"
        Me.L_IT.Visible = False
        '
        'CBX_FinalTest
        '
        Me.CBX_FinalTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBX_FinalTest.ForeColor = System.Drawing.Color.Black
        Me.CBX_FinalTest.Location = New System.Drawing.Point(60, 12)
        Me.CBX_FinalTest.Name = "CBX_FinalTest"
        Me.CBX_FinalTest.Size = New System.Drawing.Size(120, 24)
        Me.CBX_FinalTest.TabIndex = 147
        Me.CBX_FinalTest.Text = "FinalTest"
        '
        'B_SendTest
        '
        Me.B_SendTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SendTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SendTest.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SendTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SendTest.Location = New System.Drawing.Point(35, 221)
        Me.B_SendTest.Name = "B_SendTest"
        Me.B_SendTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SendTest.Size = New System.Drawing.Size(160, 28)
        Me.B_SendTest.TabIndex = 149
        Me.B_SendTest.Text = "SEND"
        Me.B_SendTest.UseVisualStyleBackColor = False
        '
        'B_HighTest
        '
        Me.B_HighTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_HighTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_HighTest.ForeColor = System.Drawing.Color.Black
        Me.B_HighTest.Location = New System.Drawing.Point(37, 104)
        Me.B_HighTest.Name = "B_HighTest"
        Me.B_HighTest.Size = New System.Drawing.Size(160, 25)
        Me.B_HighTest.TabIndex = 142
        Me.B_HighTest.Text = "HIGH TEST"
        Me.B_HighTest.UseVisualStyleBackColor = False
        '
        'B_SetupParm
        '
        Me.B_SetupParm.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SetupParm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SetupParm.ForeColor = System.Drawing.Color.Black
        Me.B_SetupParm.Location = New System.Drawing.Point(37, 42)
        Me.B_SetupParm.Name = "B_SetupParm"
        Me.B_SetupParm.Size = New System.Drawing.Size(160, 25)
        Me.B_SetupParm.TabIndex = 148
        Me.B_SetupParm.Text = "Setup Parameters"
        Me.B_SetupParm.UseVisualStyleBackColor = False
        '
        'B_LowTest
        '
        Me.B_LowTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LowTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LowTest.ForeColor = System.Drawing.Color.Black
        Me.B_LowTest.Location = New System.Drawing.Point(37, 72)
        Me.B_LowTest.Name = "B_LowTest"
        Me.B_LowTest.Size = New System.Drawing.Size(160, 25)
        Me.B_LowTest.TabIndex = 143
        Me.B_LowTest.Text = "LOW TEST"
        Me.B_LowTest.UseVisualStyleBackColor = False
        '
        'B_Defaults
        '
        Me.B_Defaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Defaults.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Defaults.ForeColor = System.Drawing.Color.Black
        Me.B_Defaults.Location = New System.Drawing.Point(37, 168)
        Me.B_Defaults.Name = "B_Defaults"
        Me.B_Defaults.Size = New System.Drawing.Size(160, 25)
        Me.B_Defaults.TabIndex = 144
        Me.B_Defaults.Text = "DEFAULTS"
        Me.B_Defaults.UseVisualStyleBackColor = False
        '
        'B_PotTest
        '
        Me.B_PotTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PotTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PotTest.ForeColor = System.Drawing.Color.Black
        Me.B_PotTest.Location = New System.Drawing.Point(37, 136)
        Me.B_PotTest.Name = "B_PotTest"
        Me.B_PotTest.Size = New System.Drawing.Size(160, 25)
        Me.B_PotTest.TabIndex = 146
        Me.B_PotTest.Text = "Pot Test"
        Me.B_PotTest.UseVisualStyleBackColor = False
        '
        'L_Comments
        '
        Me.L_Comments.ForeColor = System.Drawing.Color.Black
        Me.L_Comments.Location = New System.Drawing.Point(7, 278)
        Me.L_Comments.Name = "L_Comments"
        Me.L_Comments.Size = New System.Drawing.Size(216, 112)
        Me.L_Comments.TabIndex = 145
        Me.L_Comments.Text = "Connect up new sensor usng test procedure."
        Me.L_Comments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Product
        '
        Me.CB_Product.DataSource = Me.ProductQueryBindingSource
        Me.CB_Product.DisplayMember = "Model"
        Me.CB_Product.FormattingEnabled = True
        Me.CB_Product.Location = New System.Drawing.Point(8, 5)
        Me.CB_Product.Name = "CB_Product"
        Me.CB_Product.Size = New System.Drawing.Size(211, 21)
        Me.CB_Product.TabIndex = 0
        Me.CB_Product.ValueMember = "ProductID"
        '
        'ProductQueryBindingSource
        '
        Me.ProductQueryBindingSource.DataMember = "Product Query"
        Me.ProductQueryBindingSource.DataSource = Me.I2000SWDataSet
        '
        'I2000SWDataSet
        '
        Me.I2000SWDataSet.DataSetName = "I2000SWDataSet"
        Me.I2000SWDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'P_Eng
        '
        Me.P_Eng.Controls.Add(Me.Label4)
        Me.P_Eng.Controls.Add(Me.CB_ENG_Model)
        Me.P_Eng.Controls.Add(Me.CBX_IRU2005)
        Me.P_Eng.Controls.Add(Me.B_LoadDef)
        Me.P_Eng.Controls.Add(Me.B_LoadSet)
        Me.P_Eng.Controls.Add(Me.B_Clear)
        Me.P_Eng.Controls.Add(Me.lstResults)
        Me.P_Eng.Location = New System.Drawing.Point(4, 526)
        Me.P_Eng.Name = "P_Eng"
        Me.P_Eng.Size = New System.Drawing.Size(790, 55)
        Me.P_Eng.TabIndex = 538
        Me.P_Eng.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(285, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 473
        Me.Label4.Text = "Select  Model"
        '
        'CB_ENG_Model
        '
        Me.CB_ENG_Model.FormattingEnabled = True
        Me.CB_ENG_Model.Items.AddRange(New Object() {"0_IRU-2003", "1_IRU-2425", "2_IRU-2002", "3_IRU-2423", "4_IRU-2125OP", "5_IRU-3133", "6_IRU-3435", "7_IRU-2009", "8_", "9_", "10_IRU-5113", "11_IRU-5115", "12_IRU-5119", "13_IRU-6423", "14_IRU-6425", "15_IRU-6429", "16_IRU-7433", "17_IRU-7435", _
            "18_IRU-7439", "19_IRU-8423", "20_IRU-8425", "21_IRU-8429", "22_IRU-9423", "23_IRU-9425", "24_IRU-9429", "25_OEM-5110", "26_OEM-6120", "27_IRU-3435 50FT", "28_IRU-5123", "29_IRU-5125", "30_MPE", "31_IRU-3433 50FT"})
        Me.CB_ENG_Model.Location = New System.Drawing.Point(288, 21)
        Me.CB_ENG_Model.Name = "CB_ENG_Model"
        Me.CB_ENG_Model.Size = New System.Drawing.Size(155, 21)
        Me.CB_ENG_Model.TabIndex = 472
        '
        'CBX_IRU2005
        '
        Me.CBX_IRU2005.AutoSize = True
        Me.CBX_IRU2005.Location = New System.Drawing.Point(12, 4)
        Me.CBX_IRU2005.Name = "CBX_IRU2005"
        Me.CBX_IRU2005.Size = New System.Drawing.Size(93, 17)
        Me.CBX_IRU2005.TabIndex = 2
        Me.CBX_IRU2005.Text = "Show all fields"
        Me.CBX_IRU2005.UseVisualStyleBackColor = True
        '
        'B_LoadDef
        '
        Me.B_LoadDef.Location = New System.Drawing.Point(111, 26)
        Me.B_LoadDef.Name = "B_LoadDef"
        Me.B_LoadDef.Size = New System.Drawing.Size(87, 23)
        Me.B_LoadDef.TabIndex = 1
        Me.B_LoadDef.Text = "Load Defaults"
        Me.B_LoadDef.UseVisualStyleBackColor = True
        '
        'B_LoadSet
        '
        Me.B_LoadSet.Location = New System.Drawing.Point(111, 4)
        Me.B_LoadSet.Name = "B_LoadSet"
        Me.B_LoadSet.Size = New System.Drawing.Size(87, 23)
        Me.B_LoadSet.TabIndex = 0
        Me.B_LoadSet.Text = "Load Setup"
        Me.B_LoadSet.UseVisualStyleBackColor = True
        '
        'Product_QueryTableAdapter
        '
        Me.Product_QueryTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(236, 449)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'CB_Trip1Type
        '
        Me.CB_Trip1Type.FormattingEnabled = True
        Me.CB_Trip1Type.Items.AddRange(New Object() {"Near", "Exclusive", "Hys.near", "Far", "Inclusive", "Hys.Far"})
        Me.CB_Trip1Type.Location = New System.Drawing.Point(494, 243)
        Me.CB_Trip1Type.Name = "CB_Trip1Type"
        Me.CB_Trip1Type.Size = New System.Drawing.Size(66, 21)
        Me.CB_Trip1Type.TabIndex = 539
        '
        'CB_Trip2Type
        '
        Me.CB_Trip2Type.FormattingEnabled = True
        Me.CB_Trip2Type.Items.AddRange(New Object() {"Near", "Exclusive", "Hys.near", "Far", "Inclusive", "Hys.Far"})
        Me.CB_Trip2Type.Location = New System.Drawing.Point(494, 315)
        Me.CB_Trip2Type.Name = "CB_Trip2Type"
        Me.CB_Trip2Type.Size = New System.Drawing.Size(66, 21)
        Me.CB_Trip2Type.TabIndex = 540
        '
        'TB_Delay
        '
        Me.TB_Delay.Location = New System.Drawing.Point(605, 9)
        Me.TB_Delay.Name = "TB_Delay"
        Me.TB_Delay.Size = New System.Drawing.Size(52, 20)
        Me.TB_Delay.TabIndex = 150
        Me.TB_Delay.Text = "255"
        '
        'TB_TX
        '
        Me.TB_TX.Location = New System.Drawing.Point(35, 10)
        Me.TB_TX.Name = "TB_TX"
        Me.TB_TX.Size = New System.Drawing.Size(444, 20)
        Me.TB_TX.TabIndex = 541
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 543
        Me.Label1.Text = "TX"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 544
        Me.Label2.Text = "RX"
        '
        'P_TXRX
        '
        Me.P_TXRX.Controls.Add(Me.Label15)
        Me.P_TXRX.Controls.Add(Me.RTB_SENT)
        Me.P_TXRX.Controls.Add(Me.Label14)
        Me.P_TXRX.Controls.Add(Me.RTB_Rec)
        Me.P_TXRX.Controls.Add(Me.Label3)
        Me.P_TXRX.Controls.Add(Me.RTB_RX)
        Me.P_TXRX.Controls.Add(Me.TB_Delay)
        Me.P_TXRX.Controls.Add(Me.TB_TX)
        Me.P_TXRX.Controls.Add(Me.Label2)
        Me.P_TXRX.Controls.Add(Me.Label1)
        Me.P_TXRX.Location = New System.Drawing.Point(7, 581)
        Me.P_TXRX.Name = "P_TXRX"
        Me.P_TXRX.Size = New System.Drawing.Size(1307, 321)
        Me.P_TXRX.TabIndex = 545
        Me.P_TXRX.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(916, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 550
        Me.Label15.Text = "Sent"
        Me.Label15.Visible = False
        '
        'RTB_SENT
        '
        Me.RTB_SENT.Location = New System.Drawing.Point(918, 16)
        Me.RTB_SENT.Name = "RTB_SENT"
        Me.RTB_SENT.Size = New System.Drawing.Size(364, 141)
        Me.RTB_SENT.TabIndex = 549
        Me.RTB_SENT.Text = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(920, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 548
        Me.Label14.Text = "Receive"
        Me.Label14.Visible = False
        '
        'RTB_Rec
        '
        Me.RTB_Rec.Location = New System.Drawing.Point(920, 172)
        Me.RTB_Rec.Name = "RTB_Rec"
        Me.RTB_Rec.Size = New System.Drawing.Size(364, 146)
        Me.RTB_Rec.TabIndex = 547
        Me.RTB_Rec.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(563, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 546
        Me.Label3.Text = "Delay"
        '
        'RTB_RX
        '
        Me.RTB_RX.Location = New System.Drawing.Point(35, 36)
        Me.RTB_RX.Name = "RTB_RX"
        Me.RTB_RX.Size = New System.Drawing.Size(862, 260)
        Me.RTB_RX.TabIndex = 545
        Me.RTB_RX.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.PeachPuff
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1459, 24)
        Me.MenuStrip1.TabIndex = 546
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_LoadParameters, Me.MI_SaveParamters, Me.MI_Exit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MI_LoadParameters
        '
        Me.MI_LoadParameters.BackColor = System.Drawing.Color.PeachPuff
        Me.MI_LoadParameters.Name = "MI_LoadParameters"
        Me.MI_LoadParameters.Size = New System.Drawing.Size(162, 22)
        Me.MI_LoadParameters.Text = "Load Parameters"
        '
        'MI_SaveParamters
        '
        Me.MI_SaveParamters.BackColor = System.Drawing.Color.PeachPuff
        Me.MI_SaveParamters.Name = "MI_SaveParamters"
        Me.MI_SaveParamters.Size = New System.Drawing.Size(162, 22)
        Me.MI_SaveParamters.Text = "Save Parameters"
        '
        'MI_Exit
        '
        Me.MI_Exit.BackColor = System.Drawing.Color.PeachPuff
        Me.MI_Exit.Name = "MI_Exit"
        Me.MI_Exit.Size = New System.Drawing.Size(162, 22)
        Me.MI_Exit.Text = "EXIT"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_QuickStart, Me.MI_Wiring, Me.MI_About})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'MI_QuickStart
        '
        Me.MI_QuickStart.Name = "MI_QuickStart"
        Me.MI_QuickStart.Size = New System.Drawing.Size(166, 22)
        Me.MI_QuickStart.Text = "Quick Start Guide"
        '
        'MI_Wiring
        '
        Me.MI_Wiring.Name = "MI_Wiring"
        Me.MI_Wiring.Size = New System.Drawing.Size(166, 22)
        Me.MI_Wiring.Text = "Wiring"
        '
        'MI_About
        '
        Me.MI_About.Name = "MI_About"
        Me.MI_About.Size = New System.Drawing.Size(166, 22)
        Me.MI_About.Text = "About"
        '
        'P_About
        '
        Me.P_About.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.P_About.BackColor = System.Drawing.Color.SkyBlue
        Me.P_About.Controls.Add(Me.P_NoLogo)
        Me.P_About.Controls.Add(Me.Label7)
        Me.P_About.Controls.Add(Me.Label96)
        Me.P_About.Controls.Add(Me.Label95)
        Me.P_About.Controls.Add(Me.Label94)
        Me.P_About.Controls.Add(Me.Label93)
        Me.P_About.Controls.Add(Me.Label92)
        Me.P_About.Controls.Add(Me.PB_About)
        Me.P_About.Controls.Add(Me.GroupBox12)
        Me.P_About.Controls.Add(Me.B_About)
        Me.P_About.Location = New System.Drawing.Point(875, 68)
        Me.P_About.Name = "P_About"
        Me.P_About.Size = New System.Drawing.Size(395, 245)
        Me.P_About.TabIndex = 547
        Me.P_About.Visible = False
        '
        'P_NoLogo
        '
        Me.P_NoLogo.Controls.Add(Me.Label9)
        Me.P_NoLogo.Controls.Add(Me.Label8)
        Me.P_NoLogo.Location = New System.Drawing.Point(28, 0)
        Me.P_NoLogo.Name = "P_NoLogo"
        Me.P_NoLogo.Size = New System.Drawing.Size(348, 212)
        Me.P_NoLogo.TabIndex = 471
        Me.P_NoLogo.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(107, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 13)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Version:  I2000SWRNL-115"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(140, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 13)
        Me.Label8.TabIndex = 471
        Me.Label8.Text = "DN:9004914"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(159, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 470
        Me.Label7.Text = "DN:9004914"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(144, 161)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(98, 16)
        Me.Label96.TabIndex = 469
        Me.Label96.Text = "800-555-0100"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(134, 199)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(125, 13)
        Me.Label95.TabIndex = 468
        Me.Label95.Text = "Version:  I2000SWR-115"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(135, 140)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(124, 16)
        Me.Label94.TabIndex = 467
        Me.Label94.Text = "Springfield, ST 00000"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(123, 119)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(156, 16)
        Me.Label93.TabIndex = 466
        Me.Label93.Text = "100 Example Street"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(101, 98)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(224, 16)
        Me.Label92.TabIndex = 465
        Me.Label92.Text = "Contoso Sensing, Inc."
        '
        'PB_About
        '
        Me.PB_About.BackColor = System.Drawing.Color.White
        Me.PB_About.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB_About.Image = CType(resources.GetObject("PB_About.Image"), System.Drawing.Image)
        Me.PB_About.Location = New System.Drawing.Point(51, 1)
        Me.PB_About.Name = "PB_About"
        Me.PB_About.Size = New System.Drawing.Size(300, 94)
        Me.PB_About.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_About.TabIndex = 464
        Me.PB_About.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBox3)
        Me.GroupBox12.Controls.Add(Me.CheckBox4)
        Me.GroupBox12.Controls.Add(Me.CheckBox5)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Location = New System.Drawing.Point(401, 39)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(236, 85)
        Me.GroupBox12.TabIndex = 463
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Probe Runner:"
        Me.GroupBox12.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(80, 14)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox3.TabIndex = 445
        Me.CheckBox3.Text = "Auto Print "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(80, 29)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox4.TabIndex = 443
        Me.CheckBox4.Text = "Show Graphic"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(80, 44)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(123, 17)
        Me.CheckBox5.TabIndex = 445
        Me.CheckBox5.Text = "Show Large Graphic"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(80, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox6.TabIndex = 446
        Me.CheckBox6.Text = "Show Large Screen"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        '
        'B_About
        '
        Me.B_About.BackColor = System.Drawing.Color.PeachPuff
        Me.B_About.Location = New System.Drawing.Point(162, 215)
        Me.B_About.Name = "B_About"
        Me.B_About.Size = New System.Drawing.Size(80, 23)
        Me.B_About.TabIndex = 444
        Me.B_About.Text = "CLOSE"
        Me.B_About.UseVisualStyleBackColor = False
        '
        'P_QuickStart
        '
        Me.P_QuickStart.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.P_QuickStart.BackColor = System.Drawing.Color.SkyBlue
        Me.P_QuickStart.Controls.Add(Me.RichTextBox1)
        Me.P_QuickStart.Controls.Add(Me.Label5)
        Me.P_QuickStart.Controls.Add(Me.B_CloseQSG)
        Me.P_QuickStart.Location = New System.Drawing.Point(1312, 53)
        Me.P_QuickStart.Name = "P_QuickStart"
        Me.P_QuickStart.Size = New System.Drawing.Size(440, 428)
        Me.P_QuickStart.TabIndex = 548
        Me.P_QuickStart.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(11, 29)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(413, 393)
        Me.RichTextBox1.TabIndex = 470
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(150, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 469
        Me.Label5.Text = "Quick Start Guide"
        '
        'B_CloseQSG
        '
        Me.B_CloseQSG.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CloseQSG.Location = New System.Drawing.Point(331, 4)
        Me.B_CloseQSG.Name = "B_CloseQSG"
        Me.B_CloseQSG.Size = New System.Drawing.Size(80, 23)
        Me.B_CloseQSG.TabIndex = 444
        Me.B_CloseQSG.Text = "CLOSE"
        Me.B_CloseQSG.UseVisualStyleBackColor = False
        '
        'P_Wiring
        '
        Me.P_Wiring.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.P_Wiring.BackColor = System.Drawing.Color.SkyBlue
        Me.P_Wiring.Controls.Add(Me.Label6)
        Me.P_Wiring.Controls.Add(Me.RichTextBox2)
        Me.P_Wiring.Controls.Add(Me.PictureBox3)
        Me.P_Wiring.Controls.Add(Me.B_CloseW)
        Me.P_Wiring.Location = New System.Drawing.Point(1299, 381)
        Me.P_Wiring.Name = "P_Wiring"
        Me.P_Wiring.Size = New System.Drawing.Size(542, 425)
        Me.P_Wiring.TabIndex = 550
        Me.P_Wiring.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(124, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(281, 16)
        Me.Label6.TabIndex = 471
        Me.Label6.Text = "RST Module Communication and Wiring"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(13, 28)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(519, 174)
        Me.RichTextBox2.TabIndex = 471
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'PictureBox3
        '
        Me.PictureBox3.ErrorImage = CType(resources.GetObject("PictureBox3.ErrorImage"), System.Drawing.Image)
        Me.PictureBox3.Image = My.Resources.Resources.wiring
        Me.PictureBox3.Location = New System.Drawing.Point(13, 204)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(519, 193)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 549
        Me.PictureBox3.TabStop = False
        '
        'B_CloseW
        '
        Me.B_CloseW.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CloseW.Location = New System.Drawing.Point(239, 400)
        Me.B_CloseW.Name = "B_CloseW"
        Me.B_CloseW.Size = New System.Drawing.Size(80, 23)
        Me.B_CloseW.TabIndex = 444
        Me.B_CloseW.Text = "CLOSE"
        Me.B_CloseW.UseVisualStyleBackColor = False
        '
        'RTB_USB_NF
        '
        Me.RTB_USB_NF.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RTB_USB_NF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_USB_NF.ForeColor = System.Drawing.Color.Red
        Me.RTB_USB_NF.Location = New System.Drawing.Point(236, 482)
        Me.RTB_USB_NF.Name = "RTB_USB_NF"
        Me.RTB_USB_NF.Size = New System.Drawing.Size(206, 40)
        Me.RTB_USB_NF.TabIndex = 551
        Me.RTB_USB_NF.Text = "If USB Not Found:  " & Global.Microsoft.VisualBasic.ChrW(10) & "Ensure RST-3002 is Plugged in." & Global.Microsoft.VisualBasic.ChrW(10) & "Uncheck then recheck USB checkbox."
        Me.RTB_USB_NF.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1459, 965)
        Me.Controls.Add(Me.RTB_USB_NF)
        Me.Controls.Add(Me.P_Wiring)
        Me.Controls.Add(Me.P_QuickStart)
        Me.Controls.Add(Me.P_About)
        Me.Controls.Add(Me.P_TXRX)
        Me.Controls.Add(Me.CB_Trip2Type)
        Me.Controls.Add(Me.CB_Trip1Type)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.P_Eng)
        Me.Controls.Add(Me.P_Test)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DateTextBox)
        Me.Controls.Add(Me.TimeTextBox)
        Me.Controls.Add(Me.B_BigDist)
        Me.Controls.Add(Me.TB_Milliamp)
        Me.Controls.Add(Me.L_Trip2onoff)
        Me.Controls.Add(Me.L_Trip1onoff)
        Me.Controls.Add(Me.L_Autosen)
        Me.Controls.Add(Me.TB_DistanceBig)
        Me.Controls.Add(Me.CB_Units)
        Me.Controls.Add(Me.TB_Sens_Trip)
        Me.Controls.Add(Me.TB_Trip2Type)
        Me.Controls.Add(Me.TB_Trip2Wind)
        Me.Controls.Add(Me.TB_Trip2Dist)
        Me.Controls.Add(Me.TB_Trip1Type)
        Me.Controls.Add(Me.TB_Trip1Wind)
        Me.Controls.Add(Me.TB_Trip1Dist)
        Me.Controls.Add(Me.TB_ViewNoise)
        Me.Controls.Add(Me.TB_SetNoise)
        Me.Controls.Add(Me.TB_MaxDist)
        Me.Controls.Add(Me.TB_4mACal)
        Me.Controls.Add(Me.TB_4mASetP)
        Me.Controls.Add(Me.TB_20mASetP)
        Me.Controls.Add(Me.TB_TempComp)
        Me.Controls.Add(Me.TB_Offset)
        Me.Controls.Add(Me.TB_Multiplier)
        Me.Controls.Add(Me.TB_SampleRate)
        Me.Controls.Add(Me.TB_OOR)
        Me.Controls.Add(Me.TB_Window)
        Me.Controls.Add(Me.TB_Average)
        Me.Controls.Add(Me.TB_GainC)
        Me.Controls.Add(Me.TB_Pulses)
        Me.Controls.Add(Me.TB_20mACal)
        Me.Controls.Add(Me.TB_Sensitivity)
        Me.Controls.Add(Me.TB_Blanking)
        Me.Controls.Add(Me.TB_Units)
        Me.Controls.Add(Me.L_Sens_Trip)
        Me.Controls.Add(Me.L_Trip2Type)
        Me.Controls.Add(Me.L_Trip2Wind)
        Me.Controls.Add(Me.L_Trip2Dist)
        Me.Controls.Add(Me.L_Trip1Type)
        Me.Controls.Add(Me.L_Trip1Wind)
        Me.Controls.Add(Me.L_Trip1Dist)
        Me.Controls.Add(Me.L_ViewNoise)
        Me.Controls.Add(Me.L_SetNoise)
        Me.Controls.Add(Me.L_MaxDist)
        Me.Controls.Add(Me.L_4mACal)
        Me.Controls.Add(Me.L_4mASet)
        Me.Controls.Add(Me.L_20mASet)
        Me.Controls.Add(Me.L_TempComp)
        Me.Controls.Add(Me.L_Offset)
        Me.Controls.Add(Me.L_Multiplier)
        Me.Controls.Add(Me.L_SampleRate)
        Me.Controls.Add(Me.L_OOR)
        Me.Controls.Add(Me.L_Window)
        Me.Controls.Add(Me.L_Average)
        Me.Controls.Add(Me.L_GainC)
        Me.Controls.Add(Me.L_Pulses)
        Me.Controls.Add(Me.L_20mACal)
        Me.Controls.Add(Me.L_Sensitvity)
        Me.Controls.Add(Me.L_Blanking)
        Me.Controls.Add(Me.L_Units)
        Me.Controls.Add(Me.txtInputReportBufferSize)
        Me.Controls.Add(Me.TB_Message)
        Me.Controls.Add(Me.CBX_USB)
        Me.Controls.Add(Me.Exit_Renamed)
        Me.Controls.Add(Me.TB_Temperature)
        Me.Controls.Add(Me.TB_Distance)
        Me.Controls.Add(Me.B_Receive)
        Me.Controls.Add(Me.B_Reset_Renamed)
        Me.Controls.Add(Me.B_Send)
        Me.Controls.Add(Me.L_MessUSB)
        Me.Controls.Add(Me.CB_CommPort)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(575, 560)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IRU-****"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Test.ResumeLayout(False)
        Me.P_Test.PerformLayout()
        Me.P_SenLoaded.ResumeLayout(False)
        Me.P_SenLoaded.PerformLayout()
        CType(Me.ProductQueryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2000SWDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Eng.ResumeLayout(False)
        Me.P_Eng.PerformLayout()
        Me.P_TXRX.ResumeLayout(False)
        Me.P_TXRX.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.P_About.ResumeLayout(False)
        Me.P_About.PerformLayout()
        Me.P_NoLogo.ResumeLayout(False)
        Me.P_NoLogo.PerformLayout()
        CType(Me.PB_About, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.P_QuickStart.ResumeLayout(False)
        Me.P_QuickStart.PerformLayout()
        Me.P_Wiring.ResumeLayout(False)
        Me.P_Wiring.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
