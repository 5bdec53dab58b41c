Partial Class DataMonitorForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataMonitorForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Datrep = New System.Windows.Forms.GroupBox
		Me.StartFrameText = New System.Windows.Forms.TextBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.eeupframe = New System.Windows.Forms.CheckBox
		Me.EepromUpDataCount = New System.Windows.Forms.TextBox
		Me.eeupstep = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.uppass = New System.Windows.Forms.CheckBox
		Me.PibCheck = New System.Windows.Forms.CheckBox
		Me.IbCheck3 = New System.Windows.Forms.CheckBox
		Me.IbCheck2 = New System.Windows.Forms.CheckBox
		Me.IbCheck1 = New System.Windows.Forms.CheckBox
		Me.IbCheck0 = New System.Windows.Forms.CheckBox
		Me.GroupBn = New System.Windows.Forms.GroupBox
		Me.PdisxCheck = New System.Windows.Forms.CheckBox
		Me._Check1_7 = New System.Windows.Forms.CheckBox
		Me._Check1_6 = New System.Windows.Forms.CheckBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.GasInjectionTimeText = New System.Windows.Forms.TextBox
		Me.PetrolInjectionTimeText = New System.Windows.Forms.TextBox
		Me.Lambda2Text = New System.Windows.Forms.TextBox
		Me.Lambda1Text = New System.Windows.Forms.TextBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.AddressText = New System.Windows.Forms.TextBox
		Me.datatx = New System.Windows.Forms.TextBox
		Me.datacom = New System.Windows.Forms.TextBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.M3EnableCheck = New System.Windows.Forms.CheckBox
		Me.ddenx = New System.Windows.Forms.CheckBox
		Me.M2EnableCheck = New System.Windows.Forms.CheckBox
		Me.DaEnableCheck = New System.Windows.Forms.CheckBox
		Me.M1EnableCheck = New System.Windows.Forms.CheckBox
		Me.CommPort = New AxMSCommLib.AxMSComm
		Me.PIC1VREF = New System.Windows.Forms.TextBox
		Me.Pic1Voltage = New System.Windows.Forms.TextBox
		Me.PIC2VREF = New System.Windows.Forms.TextBox
		Me.Pic2Voltage = New System.Windows.Forms.TextBox
		Me.Level2Time = New System.Windows.Forms.TextBox
		Me.Level1Time = New System.Windows.Forms.TextBox
		Me.NbobText = New System.Windows.Forms.TextBox
		Me.ReportGroupBox = New System.Windows.Forms.GroupBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.comrep = New System.Windows.Forms.TextBox
		Me.repen = New System.Windows.Forms.CheckBox
		Me.DataReportText = New System.Windows.Forms.TextBox
		Me.DataReportEnabled = New System.Windows.Forms.CheckBox
		Me.MapPressureText = New System.Windows.Forms.TextBox
		Me.RpmDataText = New System.Windows.Forms.TextBox
		Me.prail = New System.Windows.Forms.TextBox
		Me.WaterTemperatureText = New System.Windows.Forms.TextBox
		Me.GasTemperatureText = New System.Windows.Forms.TextBox
		Me.Command5 = New System.Windows.Forms.Button
		Me.DataMemoryGroupBox = New System.Windows.Forms.GroupBox
		Me.EraseOffEnabled = New System.Windows.Forms.CheckBox
		Me.ReceiveEnabled = New System.Windows.Forms.CheckBox
		Me.PtgFlag = New System.Windows.Forms.CheckBox
		Me.PetsEnabled = New System.Windows.Forms.CheckBox
		Me.GplsEnabled = New System.Windows.Forms.CheckBox
		Me.PtgWithFlag = New System.Windows.Forms.CheckBox
		Me.GtpFlag = New System.Windows.Forms.CheckBox
		Me.pbunit = New System.Windows.Forms.TextBox
		Me.DtdText = New System.Windows.Forms.TextBox
		Me.gledr = New System.Windows.Forms.CheckBox
		Me.petledr = New System.Windows.Forms.CheckBox
		Me.Line1Ready = New System.Windows.Forms.CheckBox
		Me.Line4Ready = New System.Windows.Forms.CheckBox
		Me.Line3Ready = New System.Windows.Forms.CheckBox
		Me.Line2Ready = New System.Windows.Forms.CheckBox
		Me.OutputValueText = New System.Windows.Forms.TextBox
		Me.EepromAddressText = New System.Windows.Forms.TextBox
		Me.EepromDataText = New System.Windows.Forms.TextBox
		Me.EepromUpdateFlag = New System.Windows.Forms.CheckBox
		Me.XText = New System.Windows.Forms.TextBox
		Me.NctEnabled = New System.Windows.Forms.CheckBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.InputTargetVoltageLabel = New System.Windows.Forms.Label
		Me.InputVoltageLabel = New System.Windows.Forms.Label
		Me.IntervalTimeLabel = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.RPMEQU = New System.Windows.Forms.Label
		Me.RpmDataRateLabel = New System.Windows.Forms.Label
		Me.praildr = New System.Windows.Forms.Label
		Me.Line1DataLabel = New System.Windows.Forms.Label
		Me.Line2DataLabel = New System.Windows.Forms.Label
		Me.MapVoltageLabel = New System.Windows.Forms.Label
		Me.TargetStatusLabel = New System.Windows.Forms.Label
		Me.TransmitDataLabel = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.newuptime = New System.Windows.Forms.Timer(components)
		Me.FirmwareUpdateTimer = New System.Windows.Forms.Timer(components)
		Me.TransmitRetryTimer = New System.Windows.Forms.Timer(components)
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.InputBitChecks = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.SendDataTimer = New System.Windows.Forms.Timer(components)
		Me.ReadWait = New System.Windows.Forms.Timer(components)
		Me.UPLOADSTART = New System.Windows.Forms.Timer(components)
		Me.Datrep.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.GroupBn.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.CommPort, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ReportGroupBox.SuspendLayout()
		Me.DataMemoryGroupBox.SuspendLayout()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputBitChecks, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Datrep
		'
		Me.Datrep.BackColor = System.Drawing.SystemColors.Control
		Me.Datrep.Controls.Add(Me.StartFrameText)
		Me.Datrep.Controls.Add(Me.Frame4)
		Me.Datrep.Controls.Add(Me.Frame3)
		Me.Datrep.Controls.Add(Me.GroupBn)
		Me.Datrep.Controls.Add(Me.GasInjectionTimeText)
		Me.Datrep.Controls.Add(Me.PetrolInjectionTimeText)
		Me.Datrep.Controls.Add(Me.Lambda2Text)
		Me.Datrep.Controls.Add(Me.Lambda1Text)
		Me.Datrep.Controls.Add(Me.Frame2)
		Me.Datrep.Controls.Add(Me.Frame1)
		Me.Datrep.Controls.Add(Me.CommPort)
		Me.Datrep.Controls.Add(Me.PIC1VREF)
		Me.Datrep.Controls.Add(Me.Pic1Voltage)
		Me.Datrep.Controls.Add(Me.PIC2VREF)
		Me.Datrep.Controls.Add(Me.Pic2Voltage)
		Me.Datrep.Controls.Add(Me.Level2Time)
		Me.Datrep.Controls.Add(Me.Level1Time)
		Me.Datrep.Controls.Add(Me.NbobText)
		Me.Datrep.Controls.Add(Me.ReportGroupBox)
		Me.Datrep.Controls.Add(Me.MapPressureText)
		Me.Datrep.Controls.Add(Me.RpmDataText)
		Me.Datrep.Controls.Add(Me.prail)
		Me.Datrep.Controls.Add(Me.WaterTemperatureText)
		Me.Datrep.Controls.Add(Me.GasTemperatureText)
		Me.Datrep.Controls.Add(Me.Command5)
		Me.Datrep.Controls.Add(Me.DataMemoryGroupBox)
		Me.Datrep.Controls.Add(Me.Label3)
		Me.Datrep.Controls.Add(Me.InputTargetVoltageLabel)
		Me.Datrep.Controls.Add(Me.InputVoltageLabel)
		Me.Datrep.Controls.Add(Me.IntervalTimeLabel)
		Me.Datrep.Controls.Add(Me.Label2)
		Me.Datrep.Controls.Add(Me.Label1)
		Me.Datrep.Controls.Add(Me.RPMEQU)
		Me.Datrep.Controls.Add(Me.RpmDataRateLabel)
		Me.Datrep.Controls.Add(Me.praildr)
		Me.Datrep.Controls.Add(Me.Line1DataLabel)
		Me.Datrep.Controls.Add(Me.Line2DataLabel)
		Me.Datrep.Controls.Add(Me.MapVoltageLabel)
		Me.Datrep.Controls.Add(Me.TargetStatusLabel)
		Me.Datrep.Controls.Add(Me.TransmitDataLabel)
		Me.Datrep.Controls.Add(Me.Label23)
		Me.Datrep.Controls.Add(Me.Label38)
		Me.Datrep.Controls.Add(Me.Label39)
		Me.Datrep.Controls.Add(Me.Label41)
		Me.Datrep.Controls.Add(Me.Label42)
		Me.Datrep.Controls.Add(Me.Label43)
		Me.Datrep.Controls.Add(Me.Label44)
		Me.Datrep.Controls.Add(Me.Label45)
		Me.Datrep.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Datrep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Datrep.Location = New System.Drawing.Point(0, 0)
		Me.Datrep.Name = "Datrep"
		Me.Datrep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Datrep.Size = New System.Drawing.Size(601, 321)
		Me.Datrep.TabIndex = 0
		Me.Datrep.TabStop = False
		Me.Datrep.Text = "Watch window"
		'
		'StartFrameText
		'
		Me.StartFrameText.AcceptsReturn = True
		Me.StartFrameText.BackColor = System.Drawing.SystemColors.Window
		Me.StartFrameText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.StartFrameText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.StartFrameText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.StartFrameText.Location = New System.Drawing.Point(24, 296)
		Me.StartFrameText.MaxLength = 0
		Me.StartFrameText.Name = "stft"
		Me.StartFrameText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartFrameText.Size = New System.Drawing.Size(25, 13)
		Me.StartFrameText.TabIndex = 101
		Me.StartFrameText.Text = "165"
		Me.StartFrameText.Visible = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.eeupframe)
		Me.Frame4.Controls.Add(Me.EepromUpDataCount)
		Me.Frame4.Controls.Add(Me.eeupstep)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(416, 272)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(97, 41)
		Me.Frame4.TabIndex = 96
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "eeupphases"
		Me.Frame4.Visible = False
		'
		'eeupframe
		'
		Me.eeupframe.BackColor = System.Drawing.SystemColors.Control
		Me.eeupframe.Cursor = System.Windows.Forms.Cursors.Default
		Me.eeupframe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.eeupframe.Location = New System.Drawing.Point(56, 16)
		Me.eeupframe.Name = "eeupframe"
		Me.eeupframe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eeupframe.Size = New System.Drawing.Size(17, 13)
		Me.eeupframe.TabIndex = 99
		Me.eeupframe.Text = "Check2"
		Me.eeupframe.UseVisualStyleBackColor = False
		'
		'EepromUpDataCount
		'
		Me.EepromUpDataCount.AcceptsReturn = True
		Me.EepromUpDataCount.BackColor = System.Drawing.SystemColors.Window
		Me.EepromUpDataCount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EepromUpDataCount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EepromUpDataCount.Location = New System.Drawing.Point(32, 16)
		Me.EepromUpDataCount.MaxLength = 0
		Me.EepromUpDataCount.Name = "eeupdc"
		Me.EepromUpDataCount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EepromUpDataCount.Size = New System.Drawing.Size(17, 20)
		Me.EepromUpDataCount.TabIndex = 98
		Me.EepromUpDataCount.Text = "1"
		'
		'eeupstep
		'
		Me.eeupstep.AcceptsReturn = True
		Me.eeupstep.BackColor = System.Drawing.SystemColors.Window
		Me.eeupstep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.eeupstep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.eeupstep.Location = New System.Drawing.Point(8, 16)
		Me.eeupstep.MaxLength = 0
		Me.eeupstep.Name = "eeupstep"
		Me.eeupstep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eeupstep.Size = New System.Drawing.Size(17, 20)
		Me.eeupstep.TabIndex = 97
		Me.eeupstep.Text = "1"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.uppass)
		Me.Frame3.Controls.Add(Me.PibCheck)
		Me.Frame3.Controls.Add(Me.IbCheck3)
		Me.Frame3.Controls.Add(Me.IbCheck2)
		Me.Frame3.Controls.Add(Me.IbCheck1)
		Me.Frame3.Controls.Add(Me.IbCheck0)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(416, 320)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(113, 49)
		Me.Frame3.TabIndex = 90
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "dsstat"
		Me.Frame3.Visible = False
		'
		'uppass
		'
		Me.uppass.BackColor = System.Drawing.SystemColors.Control
		Me.uppass.Cursor = System.Windows.Forms.Cursors.Default
		Me.uppass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uppass.Location = New System.Drawing.Point(88, 24)
		Me.uppass.Name = "uppass"
		Me.uppass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uppass.Size = New System.Drawing.Size(17, 13)
		Me.uppass.TabIndex = 100
		Me.uppass.Text = "Check2"
		Me.uppass.UseVisualStyleBackColor = False
		'
		'PibCheck
		'
		Me.PibCheck.BackColor = System.Drawing.SystemColors.Control
		Me.PibCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.PibCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PibCheck.Location = New System.Drawing.Point(72, 24)
		Me.PibCheck.Name = "pib"
		Me.PibCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PibCheck.Size = New System.Drawing.Size(17, 13)
		Me.PibCheck.TabIndex = 95
		Me.PibCheck.Text = "pib"
		Me.PibCheck.UseVisualStyleBackColor = False
		'
		'IbCheck3
		'
		Me.IbCheck3.BackColor = System.Drawing.SystemColors.Control
		Me.IbCheck3.Cursor = System.Windows.Forms.Cursors.Default
		Me.IbCheck3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputBitChecks.SetIndex(Me.IbCheck3, CType(3, Short))
		Me.IbCheck3.Location = New System.Drawing.Point(56, 24)
		Me.IbCheck3.Name = "_ib_3"
		Me.IbCheck3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IbCheck3.Size = New System.Drawing.Size(17, 13)
		Me.IbCheck3.TabIndex = 94
		Me.IbCheck3.Text = "ib"
		Me.IbCheck3.UseVisualStyleBackColor = False
		'
		'IbCheck2
		'
		Me.IbCheck2.BackColor = System.Drawing.SystemColors.Control
		Me.IbCheck2.Cursor = System.Windows.Forms.Cursors.Default
		Me.IbCheck2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputBitChecks.SetIndex(Me.IbCheck2, CType(2, Short))
		Me.IbCheck2.Location = New System.Drawing.Point(40, 24)
		Me.IbCheck2.Name = "_ib_2"
		Me.IbCheck2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IbCheck2.Size = New System.Drawing.Size(17, 13)
		Me.IbCheck2.TabIndex = 93
		Me.IbCheck2.Text = "ib"
		Me.IbCheck2.UseVisualStyleBackColor = False
		'
		'IbCheck1
		'
		Me.IbCheck1.BackColor = System.Drawing.SystemColors.Control
		Me.IbCheck1.Cursor = System.Windows.Forms.Cursors.Default
		Me.IbCheck1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputBitChecks.SetIndex(Me.IbCheck1, CType(1, Short))
		Me.IbCheck1.Location = New System.Drawing.Point(24, 24)
		Me.IbCheck1.Name = "_ib_1"
		Me.IbCheck1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IbCheck1.Size = New System.Drawing.Size(17, 13)
		Me.IbCheck1.TabIndex = 92
		Me.IbCheck1.Text = "ib"
		Me.IbCheck1.UseVisualStyleBackColor = False
		'
		'IbCheck0
		'
		Me.IbCheck0.BackColor = System.Drawing.SystemColors.Control
		Me.IbCheck0.Cursor = System.Windows.Forms.Cursors.Default
		Me.IbCheck0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputBitChecks.SetIndex(Me.IbCheck0, CType(0, Short))
		Me.IbCheck0.Location = New System.Drawing.Point(8, 24)
		Me.IbCheck0.Name = "_ib_0"
		Me.IbCheck0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IbCheck0.Size = New System.Drawing.Size(17, 13)
		Me.IbCheck0.TabIndex = 91
		Me.IbCheck0.Text = "ib"
		Me.IbCheck0.UseVisualStyleBackColor = False
		'
		'GroupBn
		'
		Me.GroupBn.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBn.Controls.Add(Me.PdisxCheck)
		Me.GroupBn.Controls.Add(Me._Check1_7)
		Me.GroupBn.Controls.Add(Me._Check1_6)
		Me.GroupBn.Controls.Add(Me._Check1_5)
		Me.GroupBn.Controls.Add(Me._Check1_4)
		Me.GroupBn.Controls.Add(Me._Check1_3)
		Me.GroupBn.Controls.Add(Me._Check1_2)
		Me.GroupBn.Controls.Add(Me._Check1_1)
		Me.GroupBn.Controls.Add(Me._Check1_0)
		Me.GroupBn.Controls.Add(Me.Label37)
		Me.GroupBn.Controls.Add(Me.Label36)
		Me.GroupBn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBn.Location = New System.Drawing.Point(416, 64)
		Me.GroupBn.Name = "BN"
		Me.GroupBn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBn.Size = New System.Drawing.Size(169, 65)
		Me.GroupBn.TabIndex = 29
		Me.GroupBn.TabStop = False
		Me.GroupBn.Text = "Visualizzatore binario"
		'
		'PdisxCheck
		'
		Me.PdisxCheck.BackColor = System.Drawing.SystemColors.Control
		Me.PdisxCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.PdisxCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PdisxCheck.Location = New System.Drawing.Point(144, 16)
		Me.PdisxCheck.Name = "pdisx"
		Me.PdisxCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PdisxCheck.Size = New System.Drawing.Size(17, 13)
		Me.PdisxCheck.TabIndex = 83
		Me.PdisxCheck.Text = "Check2"
		Me.PdisxCheck.UseVisualStyleBackColor = False
		'
		'_Check1_7
		'
		Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
		Me._Check1_7.Location = New System.Drawing.Point(120, 32)
		Me._Check1_7.Name = "_Check1_7"
		Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_7.Size = New System.Drawing.Size(17, 25)
		Me._Check1_7.TabIndex = 37
		Me._Check1_7.Text = "Check1"
		Me._Check1_7.UseVisualStyleBackColor = False
		'
		'_Check1_6
		'
		Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
		Me._Check1_6.Location = New System.Drawing.Point(104, 32)
		Me._Check1_6.Name = "_Check1_6"
		Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_6.Size = New System.Drawing.Size(17, 25)
		Me._Check1_6.TabIndex = 36
		Me._Check1_6.Text = "Check1"
		Me._Check1_6.UseVisualStyleBackColor = False
		'
		'_Check1_5
		'
		Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
		Me._Check1_5.Location = New System.Drawing.Point(88, 32)
		Me._Check1_5.Name = "_Check1_5"
		Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_5.Size = New System.Drawing.Size(17, 25)
		Me._Check1_5.TabIndex = 35
		Me._Check1_5.Text = "Check1"
		Me._Check1_5.UseVisualStyleBackColor = False
		'
		'_Check1_4
		'
		Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
		Me._Check1_4.Location = New System.Drawing.Point(72, 32)
		Me._Check1_4.Name = "_Check1_4"
		Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_4.Size = New System.Drawing.Size(17, 25)
		Me._Check1_4.TabIndex = 34
		Me._Check1_4.Text = "Check1"
		Me._Check1_4.UseVisualStyleBackColor = False
		'
		'_Check1_3
		'
		Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
		Me._Check1_3.Location = New System.Drawing.Point(56, 32)
		Me._Check1_3.Name = "_Check1_3"
		Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_3.Size = New System.Drawing.Size(17, 25)
		Me._Check1_3.TabIndex = 33
		Me._Check1_3.Text = "Check1"
		Me._Check1_3.UseVisualStyleBackColor = False
		'
		'_Check1_2
		'
		Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
		Me._Check1_2.Location = New System.Drawing.Point(40, 32)
		Me._Check1_2.Name = "_Check1_2"
		Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_2.Size = New System.Drawing.Size(17, 25)
		Me._Check1_2.TabIndex = 32
		Me._Check1_2.Text = "Check1"
		Me._Check1_2.UseVisualStyleBackColor = False
		'
		'_Check1_1
		'
		Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
		Me._Check1_1.Location = New System.Drawing.Point(24, 32)
		Me._Check1_1.Name = "_Check1_1"
		Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_1.Size = New System.Drawing.Size(17, 25)
		Me._Check1_1.TabIndex = 31
		Me._Check1_1.Text = "Check1"
		Me._Check1_1.UseVisualStyleBackColor = False
		'
		'_Check1_0
		'
		Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
		Me._Check1_0.Location = New System.Drawing.Point(8, 32)
		Me._Check1_0.Name = "_Check1_0"
		Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_0.Size = New System.Drawing.Size(17, 25)
		Me._Check1_0.TabIndex = 30
		Me._Check1_0.Text = "Check1"
		Me._Check1_0.UseVisualStyleBackColor = False
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(112, 16)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(25, 17)
		Me.Label37.TabIndex = 39
		Me.Label37.Text = "MSB"
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(8, 16)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(25, 25)
		Me.Label36.TabIndex = 38
		Me.Label36.Text = "LSB"
		'
		'GasInjectionTimeText
		'
		Me.GasInjectionTimeText.AcceptsReturn = True
		Me.GasInjectionTimeText.BackColor = System.Drawing.SystemColors.Control
		Me.GasInjectionTimeText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GasInjectionTimeText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GasInjectionTimeText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GasInjectionTimeText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GasInjectionTimeText.Location = New System.Drawing.Point(112, 192)
		Me.GasInjectionTimeText.MaxLength = 0
		Me.GasInjectionTimeText.Name = "tplt"
		Me.GasInjectionTimeText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GasInjectionTimeText.Size = New System.Drawing.Size(25, 13)
		Me.GasInjectionTimeText.TabIndex = 87
		Me.GasInjectionTimeText.Text = "0"
		Me.GasInjectionTimeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PetrolInjectionTimeText
		'
		Me.PetrolInjectionTimeText.AcceptsReturn = True
		Me.PetrolInjectionTimeText.BackColor = System.Drawing.SystemColors.Control
		Me.PetrolInjectionTimeText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.PetrolInjectionTimeText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PetrolInjectionTimeText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PetrolInjectionTimeText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PetrolInjectionTimeText.Location = New System.Drawing.Point(104, 176)
		Me.PetrolInjectionTimeText.MaxLength = 0
		Me.PetrolInjectionTimeText.Name = "Itt"
		Me.PetrolInjectionTimeText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PetrolInjectionTimeText.Size = New System.Drawing.Size(41, 13)
		Me.PetrolInjectionTimeText.TabIndex = 86
		Me.PetrolInjectionTimeText.Text = "0"
		Me.PetrolInjectionTimeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Lambda2Text
		'
		Me.Lambda2Text.AcceptsReturn = True
		Me.Lambda2Text.BackColor = System.Drawing.SystemColors.Control
		Me.Lambda2Text.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Lambda2Text.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Lambda2Text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lambda2Text.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lambda2Text.Location = New System.Drawing.Point(104, 104)
		Me.Lambda2Text.MaxLength = 3
		Me.Lambda2Text.Name = "tl2"
		Me.Lambda2Text.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lambda2Text.Size = New System.Drawing.Size(41, 13)
		Me.Lambda2Text.TabIndex = 4
		Me.Lambda2Text.Text = "0"
		Me.Lambda2Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Lambda1Text
		'
		Me.Lambda1Text.AcceptsReturn = True
		Me.Lambda1Text.BackColor = System.Drawing.SystemColors.Control
		Me.Lambda1Text.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Lambda1Text.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Lambda1Text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lambda1Text.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lambda1Text.Location = New System.Drawing.Point(96, 88)
		Me.Lambda1Text.MaxLength = 3
		Me.Lambda1Text.Name = "tl1"
		Me.Lambda1Text.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lambda1Text.Size = New System.Drawing.Size(57, 13)
		Me.Lambda1Text.TabIndex = 5
		Me.Lambda1Text.Text = "0"
		Me.Lambda1Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.AddressText)
		Me.Frame2.Controls.Add(Me.datatx)
		Me.Frame2.Controls.Add(Me.datacom)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(416, 8)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(169, 57)
		Me.Frame2.TabIndex = 72
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Comm"
		'
		'AddressText
		'
		Me.AddressText.AcceptsReturn = True
		Me.AddressText.BackColor = System.Drawing.SystemColors.Window
		Me.AddressText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AddressText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AddressText.Location = New System.Drawing.Point(72, 24)
		Me.AddressText.MaxLength = 0
		Me.AddressText.Name = "addtx"
		Me.AddressText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AddressText.Size = New System.Drawing.Size(25, 20)
		Me.AddressText.TabIndex = 75
		'
		'datatx
		'
		Me.datatx.AcceptsReturn = True
		Me.datatx.BackColor = System.Drawing.SystemColors.Window
		Me.datatx.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.datatx.ForeColor = System.Drawing.SystemColors.WindowText
		Me.datatx.Location = New System.Drawing.Point(104, 24)
		Me.datatx.MaxLength = 0
		Me.datatx.Name = "datatx"
		Me.datatx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.datatx.Size = New System.Drawing.Size(25, 20)
		Me.datatx.TabIndex = 74
		'
		'datacom
		'
		Me.datacom.AcceptsReturn = True
		Me.datacom.BackColor = System.Drawing.SystemColors.Window
		Me.datacom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.datacom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.datacom.Location = New System.Drawing.Point(8, 24)
		Me.datacom.MaxLength = 0
		Me.datacom.Name = "datacom"
		Me.datacom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.datacom.Size = New System.Drawing.Size(49, 20)
		Me.datacom.TabIndex = 73
		Me.datacom.Text = "0"
		Me.datacom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.datacom.Visible = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.M3EnableCheck)
		Me.Frame1.Controls.Add(Me.ddenx)
		Me.Frame1.Controls.Add(Me.M2EnableCheck)
		Me.Frame1.Controls.Add(Me.DaEnableCheck)
		Me.Frame1.Controls.Add(Me.M1EnableCheck)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(416, 216)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(97, 49)
		Me.Frame1.TabIndex = 66
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Comm"
		Me.Frame1.Visible = False
		'
		'M3EnableCheck
		'
		Me.M3EnableCheck.BackColor = System.Drawing.SystemColors.Control
		Me.M3EnableCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.M3EnableCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.M3EnableCheck.Location = New System.Drawing.Point(72, 16)
		Me.M3EnableCheck.Name = "m3enx"
		Me.M3EnableCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M3EnableCheck.Size = New System.Drawing.Size(17, 17)
		Me.M3EnableCheck.TabIndex = 71
		Me.M3EnableCheck.Text = "Check2"
		Me.M3EnableCheck.UseVisualStyleBackColor = False
		'
		'ddenx
		'
		Me.ddenx.BackColor = System.Drawing.SystemColors.Control
		Me.ddenx.Cursor = System.Windows.Forms.Cursors.Default
		Me.ddenx.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ddenx.Location = New System.Drawing.Point(56, 16)
		Me.ddenx.Name = "ddenx"
		Me.ddenx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ddenx.Size = New System.Drawing.Size(17, 17)
		Me.ddenx.TabIndex = 70
		Me.ddenx.Text = "Check2"
		Me.ddenx.UseVisualStyleBackColor = False
		'
		'M2EnableCheck
		'
		Me.M2EnableCheck.BackColor = System.Drawing.SystemColors.Control
		Me.M2EnableCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.M2EnableCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.M2EnableCheck.Location = New System.Drawing.Point(40, 16)
		Me.M2EnableCheck.Name = "m2enx"
		Me.M2EnableCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M2EnableCheck.Size = New System.Drawing.Size(17, 17)
		Me.M2EnableCheck.TabIndex = 69
		Me.M2EnableCheck.Text = "Check2"
		Me.M2EnableCheck.UseVisualStyleBackColor = False
		'
		'DaEnableCheck
		'
		Me.DaEnableCheck.BackColor = System.Drawing.SystemColors.Control
		Me.DaEnableCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.DaEnableCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DaEnableCheck.Location = New System.Drawing.Point(24, 16)
		Me.DaEnableCheck.Name = "daenx"
		Me.DaEnableCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DaEnableCheck.Size = New System.Drawing.Size(17, 17)
		Me.DaEnableCheck.TabIndex = 68
		Me.DaEnableCheck.Text = "Check2"
		Me.DaEnableCheck.UseVisualStyleBackColor = False
		'
		'M1EnableCheck
		'
		Me.M1EnableCheck.BackColor = System.Drawing.SystemColors.Control
		Me.M1EnableCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.M1EnableCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.M1EnableCheck.Location = New System.Drawing.Point(8, 16)
		Me.M1EnableCheck.Name = "m1enx"
		Me.M1EnableCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M1EnableCheck.Size = New System.Drawing.Size(17, 17)
		Me.M1EnableCheck.TabIndex = 67
		Me.M1EnableCheck.Text = "Check2"
		Me.M1EnableCheck.UseVisualStyleBackColor = False
		'
		'CommPort
		'
		Me.CommPort.Enabled = True
		Me.CommPort.Location = New System.Drawing.Point(372, 272)
		Me.CommPort.Name = "co"
		Me.CommPort.OcxState = CType(resources.GetObject("co.OcxState"), System.Windows.Forms.AxHost.State)
		Me.CommPort.Size = New System.Drawing.Size(38, 38)
		Me.CommPort.TabIndex = 102
		'
		'PIC1VREF
		'
		Me.PIC1VREF.AcceptsReturn = True
		Me.PIC1VREF.BackColor = System.Drawing.SystemColors.Control
		Me.PIC1VREF.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.PIC1VREF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PIC1VREF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PIC1VREF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PIC1VREF.Location = New System.Drawing.Point(184, 248)
		Me.PIC1VREF.MaxLength = 0
		Me.PIC1VREF.Name = "PIC1VREF"
		Me.PIC1VREF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PIC1VREF.Size = New System.Drawing.Size(185, 14)
		Me.PIC1VREF.TabIndex = 65
		Me.PIC1VREF.Text = "0"
		'
		'Pic1Voltage
		'
		Me.Pic1Voltage.AcceptsReturn = True
		Me.Pic1Voltage.BackColor = System.Drawing.SystemColors.Control
		Me.Pic1Voltage.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Pic1Voltage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Pic1Voltage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pic1Voltage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Pic1Voltage.Location = New System.Drawing.Point(112, 248)
		Me.Pic1Voltage.MaxLength = 4
		Me.Pic1Voltage.Name = "PIC1V"
		Me.Pic1Voltage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pic1Voltage.Size = New System.Drawing.Size(41, 14)
		Me.Pic1Voltage.TabIndex = 64
		Me.Pic1Voltage.Text = "5000"
		Me.Pic1Voltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PIC2VREF
		'
		Me.PIC2VREF.AcceptsReturn = True
		Me.PIC2VREF.BackColor = System.Drawing.SystemColors.Control
		Me.PIC2VREF.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.PIC2VREF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PIC2VREF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PIC2VREF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PIC2VREF.Location = New System.Drawing.Point(184, 232)
		Me.PIC2VREF.MaxLength = 0
		Me.PIC2VREF.Name = "PIC2VREF"
		Me.PIC2VREF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PIC2VREF.Size = New System.Drawing.Size(177, 14)
		Me.PIC2VREF.TabIndex = 61
		Me.PIC2VREF.Text = "0"
		'
		'Pic2Voltage
		'
		Me.Pic2Voltage.AcceptsReturn = True
		Me.Pic2Voltage.BackColor = System.Drawing.SystemColors.Control
		Me.Pic2Voltage.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Pic2Voltage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Pic2Voltage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pic2Voltage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Pic2Voltage.Location = New System.Drawing.Point(112, 232)
		Me.Pic2Voltage.MaxLength = 4
		Me.Pic2Voltage.Name = "PIC2V"
		Me.Pic2Voltage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pic2Voltage.Size = New System.Drawing.Size(41, 14)
		Me.Pic2Voltage.TabIndex = 60
		Me.Pic2Voltage.Text = "5000"
		Me.Pic2Voltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Level2Time
		'
		Me.Level2Time.AcceptsReturn = True
		Me.Level2Time.BackColor = System.Drawing.SystemColors.Control
		Me.Level2Time.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Level2Time.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Level2Time.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Level2Time.Location = New System.Drawing.Point(136, 104)
		Me.Level2Time.MaxLength = 4
		Me.Level2Time.Name = "l2tm"
		Me.Level2Time.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Level2Time.Size = New System.Drawing.Size(33, 13)
		Me.Level2Time.TabIndex = 59
		Me.Level2Time.Text = "-"
		Me.Level2Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Level2Time.Visible = False
		'
		'Level1Time
		'
		Me.Level1Time.AcceptsReturn = True
		Me.Level1Time.BackColor = System.Drawing.SystemColors.Control
		Me.Level1Time.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Level1Time.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Level1Time.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Level1Time.Location = New System.Drawing.Point(136, 88)
		Me.Level1Time.MaxLength = 4
		Me.Level1Time.Name = "l1tm"
		Me.Level1Time.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Level1Time.Size = New System.Drawing.Size(33, 13)
		Me.Level1Time.TabIndex = 58
		Me.Level1Time.Text = "-"
		Me.Level1Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Level1Time.Visible = False
		'
		'NbobText
		'
		Me.NbobText.AcceptsReturn = True
		Me.NbobText.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.NbobText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NbobText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NbobText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NbobText.Location = New System.Drawing.Point(272, 24)
		Me.NbobText.MaxLength = 1
		Me.NbobText.Name = "NBOB"
		Me.NbobText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NbobText.Size = New System.Drawing.Size(25, 20)
		Me.NbobText.TabIndex = 57
		Me.NbobText.Text = "4"
		Me.NbobText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NbobText.Visible = False
		'
		'ReportGroupBox
		'
		Me.ReportGroupBox.BackColor = System.Drawing.SystemColors.Control
		Me.ReportGroupBox.Controls.Add(Me.Command1)
		Me.ReportGroupBox.Controls.Add(Me.comrep)
		Me.ReportGroupBox.Controls.Add(Me.repen)
		Me.ReportGroupBox.Controls.Add(Me.DataReportText)
		Me.ReportGroupBox.Controls.Add(Me.DataReportEnabled)
		Me.ReportGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReportGroupBox.Location = New System.Drawing.Point(8, 328)
		Me.ReportGroupBox.Name = "rep"
		Me.ReportGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReportGroupBox.Size = New System.Drawing.Size(401, 73)
		Me.ReportGroupBox.TabIndex = 9
		Me.ReportGroupBox.TabStop = False
		Me.ReportGroupBox.Text = "Report "
		Me.ReportGroupBox.Visible = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(376, 16)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(17, 17)
		Me.Command1.TabIndex = 14
		Me.Command1.UseVisualStyleBackColor = False
		'
		'comrep
		'
		Me.comrep.AcceptsReturn = True
		Me.comrep.BackColor = System.Drawing.SystemColors.Window
		Me.comrep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.comrep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comrep.Location = New System.Drawing.Point(24, 16)
		Me.comrep.MaxLength = 160
		Me.comrep.Name = "comrep"
		Me.comrep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comrep.Size = New System.Drawing.Size(345, 20)
		Me.comrep.TabIndex = 13
		'
		'repen
		'
		Me.repen.BackColor = System.Drawing.SystemColors.Control
		Me.repen.Cursor = System.Windows.Forms.Cursors.Default
		Me.repen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.repen.Location = New System.Drawing.Point(8, 16)
		Me.repen.Name = "repen"
		Me.repen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.repen.Size = New System.Drawing.Size(57, 17)
		Me.repen.TabIndex = 12
		Me.repen.UseVisualStyleBackColor = False
		'
		'DataReportText
		'
		Me.DataReportText.AcceptsReturn = True
		Me.DataReportText.BackColor = System.Drawing.SystemColors.Window
		Me.DataReportText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DataReportText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DataReportText.Location = New System.Drawing.Point(24, 40)
		Me.DataReportText.MaxLength = 0
		Me.DataReportText.Name = "drtxt"
		Me.DataReportText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DataReportText.Size = New System.Drawing.Size(345, 20)
		Me.DataReportText.TabIndex = 11
		'
		'DataReportEnabled
		'
		Me.DataReportEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.DataReportEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.DataReportEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DataReportEnabled.Location = New System.Drawing.Point(8, 40)
		Me.DataReportEnabled.Name = "dren"
		Me.DataReportEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DataReportEnabled.Size = New System.Drawing.Size(57, 13)
		Me.DataReportEnabled.TabIndex = 10
		Me.DataReportEnabled.UseVisualStyleBackColor = False
		'
		'MapPressureText
		'
		Me.MapPressureText.AcceptsReturn = True
		Me.MapPressureText.BackColor = System.Drawing.SystemColors.Control
		Me.MapPressureText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.MapPressureText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MapPressureText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MapPressureText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MapPressureText.Location = New System.Drawing.Point(104, 48)
		Me.MapPressureText.MaxLength = 3
		Me.MapPressureText.Name = "map"
		Me.MapPressureText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MapPressureText.Size = New System.Drawing.Size(41, 13)
		Me.MapPressureText.TabIndex = 8
		Me.MapPressureText.Text = "0"
		Me.MapPressureText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RpmDataText
		'
		Me.RpmDataText.AcceptsReturn = True
		Me.RpmDataText.BackColor = System.Drawing.SystemColors.Control
		Me.RpmDataText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RpmDataText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RpmDataText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RpmDataText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RpmDataText.Location = New System.Drawing.Point(104, 24)
		Me.RpmDataText.MaxLength = 4
		Me.RpmDataText.Name = "rpmdt"
		Me.RpmDataText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RpmDataText.Size = New System.Drawing.Size(41, 13)
		Me.RpmDataText.TabIndex = 7
		Me.RpmDataText.Text = "0"
		Me.RpmDataText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'prail
		'
		Me.prail.AcceptsReturn = True
		Me.prail.BackColor = System.Drawing.SystemColors.Control
		Me.prail.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.prail.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.prail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.prail.ForeColor = System.Drawing.SystemColors.WindowText
		Me.prail.Location = New System.Drawing.Point(104, 64)
		Me.prail.MaxLength = 3
		Me.prail.Name = "prail"
		Me.prail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.prail.Size = New System.Drawing.Size(41, 13)
		Me.prail.TabIndex = 6
		Me.prail.Text = "0"
		Me.prail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'WaterTemperatureText
		'
		Me.WaterTemperatureText.AcceptsReturn = True
		Me.WaterTemperatureText.BackColor = System.Drawing.SystemColors.Control
		Me.WaterTemperatureText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.WaterTemperatureText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.WaterTemperatureText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WaterTemperatureText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.WaterTemperatureText.Location = New System.Drawing.Point(104, 136)
		Me.WaterTemperatureText.MaxLength = 0
		Me.WaterTemperatureText.Name = "trid"
		Me.WaterTemperatureText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.WaterTemperatureText.Size = New System.Drawing.Size(41, 13)
		Me.WaterTemperatureText.TabIndex = 3
		Me.WaterTemperatureText.Text = "0"
		Me.WaterTemperatureText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GasTemperatureText
		'
		Me.GasTemperatureText.AcceptsReturn = True
		Me.GasTemperatureText.BackColor = System.Drawing.SystemColors.Control
		Me.GasTemperatureText.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GasTemperatureText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GasTemperatureText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GasTemperatureText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GasTemperatureText.Location = New System.Drawing.Point(104, 152)
		Me.GasTemperatureText.MaxLength = 0
		Me.GasTemperatureText.Name = "tgpl"
		Me.GasTemperatureText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GasTemperatureText.Size = New System.Drawing.Size(41, 13)
		Me.GasTemperatureText.TabIndex = 2
		Me.GasTemperatureText.Text = "0"
		Me.GasTemperatureText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Command5
		'
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(144, 288)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(121, 25)
		Me.Command5.TabIndex = 1
		Me.Command5.Text = "Unload Me"
		Me.Command5.UseVisualStyleBackColor = False
		'
		'DataMemoryGroupBox
		'
		Me.DataMemoryGroupBox.BackColor = System.Drawing.SystemColors.Control
		Me.DataMemoryGroupBox.Controls.Add(Me.EraseOffEnabled)
		Me.DataMemoryGroupBox.Controls.Add(Me.ReceiveEnabled)
		Me.DataMemoryGroupBox.Controls.Add(Me.PtgFlag)
		Me.DataMemoryGroupBox.Controls.Add(Me.PetsEnabled)
		Me.DataMemoryGroupBox.Controls.Add(Me.GplsEnabled)
		Me.DataMemoryGroupBox.Controls.Add(Me.PtgWithFlag)
		Me.DataMemoryGroupBox.Controls.Add(Me.GtpFlag)
		Me.DataMemoryGroupBox.Controls.Add(Me.pbunit)
		Me.DataMemoryGroupBox.Controls.Add(Me.DtdText)
		Me.DataMemoryGroupBox.Controls.Add(Me.gledr)
		Me.DataMemoryGroupBox.Controls.Add(Me.petledr)
		Me.DataMemoryGroupBox.Controls.Add(Me.Line1Ready)
		Me.DataMemoryGroupBox.Controls.Add(Me.Line4Ready)
		Me.DataMemoryGroupBox.Controls.Add(Me.Line3Ready)
		Me.DataMemoryGroupBox.Controls.Add(Me.Line2Ready)
		Me.DataMemoryGroupBox.Controls.Add(Me.OutputValueText)
		Me.DataMemoryGroupBox.Controls.Add(Me.EepromAddressText)
		Me.DataMemoryGroupBox.Controls.Add(Me.EepromDataText)
		Me.DataMemoryGroupBox.Controls.Add(Me.EepromUpdateFlag)
		Me.DataMemoryGroupBox.Controls.Add(Me.XText)
		Me.DataMemoryGroupBox.Controls.Add(Me.NctEnabled)
		Me.DataMemoryGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DataMemoryGroupBox.Location = New System.Drawing.Point(416, 128)
		Me.DataMemoryGroupBox.Name = "dmem"
		Me.DataMemoryGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DataMemoryGroupBox.Size = New System.Drawing.Size(169, 89)
		Me.DataMemoryGroupBox.TabIndex = 15
		Me.DataMemoryGroupBox.TabStop = False
		Me.DataMemoryGroupBox.Text = "Dmem"
		'
		'EraseOffEnabled
		'
		Me.EraseOffEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.EraseOffEnabled.Checked = True
		Me.EraseOffEnabled.CheckState = System.Windows.Forms.CheckState.Checked
		Me.EraseOffEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.EraseOffEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EraseOffEnabled.Location = New System.Drawing.Point(144, 16)
		Me.EraseOffEnabled.Name = "eoff"
		Me.EraseOffEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EraseOffEnabled.Size = New System.Drawing.Size(17, 13)
		Me.EraseOffEnabled.TabIndex = 82
		Me.EraseOffEnabled.UseVisualStyleBackColor = False
		'
		'ReceiveEnabled
		'
		Me.ReceiveEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveEnabled.Location = New System.Drawing.Point(104, 64)
		Me.ReceiveEnabled.Name = "rxin"
		Me.ReceiveEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveEnabled.Size = New System.Drawing.Size(17, 17)
		Me.ReceiveEnabled.TabIndex = 81
		Me.ReceiveEnabled.Text = "Check2"
		Me.ReceiveEnabled.UseVisualStyleBackColor = False
		'
		'PtgFlag
		'
		Me.PtgFlag.BackColor = System.Drawing.SystemColors.Control
		Me.PtgFlag.Cursor = System.Windows.Forms.Cursors.Default
		Me.PtgFlag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PtgFlag.Location = New System.Drawing.Point(24, 16)
		Me.PtgFlag.Name = "ptgF"
		Me.PtgFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PtgFlag.Size = New System.Drawing.Size(17, 13)
		Me.PtgFlag.TabIndex = 80
		Me.PtgFlag.Text = "Check2"
		Me.PtgFlag.UseVisualStyleBackColor = False
		'
		'PetsEnabled
		'
		Me.PetsEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.PetsEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.PetsEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PetsEnabled.Location = New System.Drawing.Point(56, 16)
		Me.PetsEnabled.Name = "pets"
		Me.PetsEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PetsEnabled.Size = New System.Drawing.Size(17, 13)
		Me.PetsEnabled.TabIndex = 79
		Me.PetsEnabled.Text = "Check2"
		Me.PetsEnabled.UseVisualStyleBackColor = False
		'
		'GplsEnabled
		'
		Me.GplsEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.GplsEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.GplsEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GplsEnabled.Location = New System.Drawing.Point(40, 16)
		Me.GplsEnabled.Name = "gpls"
		Me.GplsEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GplsEnabled.Size = New System.Drawing.Size(17, 13)
		Me.GplsEnabled.TabIndex = 78
		Me.GplsEnabled.Text = "Check2"
		Me.GplsEnabled.UseVisualStyleBackColor = False
		'
		'PtgWithFlag
		'
		Me.PtgWithFlag.BackColor = System.Drawing.SystemColors.Control
		Me.PtgWithFlag.Cursor = System.Windows.Forms.Cursors.Default
		Me.PtgWithFlag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PtgWithFlag.Location = New System.Drawing.Point(32, 32)
		Me.PtgWithFlag.Name = "PTGwF"
		Me.PtgWithFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PtgWithFlag.Size = New System.Drawing.Size(17, 13)
		Me.PtgWithFlag.TabIndex = 77
		Me.PtgWithFlag.Text = "Check2"
		Me.PtgWithFlag.UseVisualStyleBackColor = False
		'
		'GtpFlag
		'
		Me.GtpFlag.BackColor = System.Drawing.SystemColors.Control
		Me.GtpFlag.Cursor = System.Windows.Forms.Cursors.Default
		Me.GtpFlag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GtpFlag.Location = New System.Drawing.Point(8, 16)
		Me.GtpFlag.Name = "GTPF"
		Me.GtpFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GtpFlag.Size = New System.Drawing.Size(17, 13)
		Me.GtpFlag.TabIndex = 76
		Me.GtpFlag.Text = "Check2"
		Me.GtpFlag.UseVisualStyleBackColor = False
		'
		'pbunit
		'
		Me.pbunit.AcceptsReturn = True
		Me.pbunit.BackColor = System.Drawing.SystemColors.Window
		Me.pbunit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.pbunit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pbunit.Location = New System.Drawing.Point(8, 32)
		Me.pbunit.MaxLength = 0
		Me.pbunit.Name = "pbunit"
		Me.pbunit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pbunit.Size = New System.Drawing.Size(17, 20)
		Me.pbunit.TabIndex = 48
		Me.pbunit.Text = "0"
		'
		'DtdText
		'
		Me.DtdText.AcceptsReturn = True
		Me.DtdText.BackColor = System.Drawing.SystemColors.Window
		Me.DtdText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DtdText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DtdText.Location = New System.Drawing.Point(136, 56)
		Me.DtdText.MaxLength = 0
		Me.DtdText.Name = "DTD"
		Me.DtdText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DtdText.Size = New System.Drawing.Size(25, 20)
		Me.DtdText.TabIndex = 28
		Me.DtdText.Text = "Text1"
		Me.DtdText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'gledr
		'
		Me.gledr.BackColor = System.Drawing.SystemColors.Control
		Me.gledr.Cursor = System.Windows.Forms.Cursors.Default
		Me.gledr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.gledr.Location = New System.Drawing.Point(80, 32)
		Me.gledr.Name = "gledr"
		Me.gledr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gledr.Size = New System.Drawing.Size(17, 13)
		Me.gledr.TabIndex = 27
		Me.gledr.Text = "Check3"
		Me.gledr.UseVisualStyleBackColor = False
		'
		'petledr
		'
		Me.petledr.BackColor = System.Drawing.SystemColors.Control
		Me.petledr.Cursor = System.Windows.Forms.Cursors.Default
		Me.petledr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.petledr.Location = New System.Drawing.Point(128, 32)
		Me.petledr.Name = "petledr"
		Me.petledr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.petledr.Size = New System.Drawing.Size(17, 17)
		Me.petledr.TabIndex = 26
		Me.petledr.Text = "petledr"
		Me.petledr.UseVisualStyleBackColor = False
		'
		'Line1Ready
		'
		Me.Line1Ready.BackColor = System.Drawing.SystemColors.Control
		Me.Line1Ready.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line1Ready.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Line1Ready.Location = New System.Drawing.Point(80, 16)
		Me.Line1Ready.Name = "ln1r"
		Me.Line1Ready.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line1Ready.Size = New System.Drawing.Size(17, 17)
		Me.Line1Ready.TabIndex = 25
		Me.Line1Ready.Text = "Check3"
		Me.Line1Ready.UseVisualStyleBackColor = False
		'
		'Line4Ready
		'
		Me.Line4Ready.BackColor = System.Drawing.SystemColors.Control
		Me.Line4Ready.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line4Ready.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Line4Ready.Location = New System.Drawing.Point(128, 16)
		Me.Line4Ready.Name = "ln4r"
		Me.Line4Ready.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line4Ready.Size = New System.Drawing.Size(17, 17)
		Me.Line4Ready.TabIndex = 24
		Me.Line4Ready.Text = "Check3"
		Me.Line4Ready.UseVisualStyleBackColor = False
		'
		'Line3Ready
		'
		Me.Line3Ready.BackColor = System.Drawing.SystemColors.Control
		Me.Line3Ready.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line3Ready.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Line3Ready.Location = New System.Drawing.Point(112, 16)
		Me.Line3Ready.Name = "ln3r"
		Me.Line3Ready.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line3Ready.Size = New System.Drawing.Size(17, 17)
		Me.Line3Ready.TabIndex = 23
		Me.Line3Ready.Text = "Check3"
		Me.Line3Ready.UseVisualStyleBackColor = False
		'
		'Line2Ready
		'
		Me.Line2Ready.BackColor = System.Drawing.SystemColors.Control
		Me.Line2Ready.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line2Ready.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Line2Ready.Location = New System.Drawing.Point(96, 16)
		Me.Line2Ready.Name = "ln2r"
		Me.Line2Ready.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line2Ready.Size = New System.Drawing.Size(17, 17)
		Me.Line2Ready.TabIndex = 22
		Me.Line2Ready.Text = "Check2"
		Me.Line2Ready.UseVisualStyleBackColor = False
		'
		'OutputValueText
		'
		Me.OutputValueText.AcceptsReturn = True
		Me.OutputValueText.BackColor = System.Drawing.SystemColors.Window
		Me.OutputValueText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OutputValueText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.OutputValueText.Location = New System.Drawing.Point(96, 40)
		Me.OutputValueText.MaxLength = 0
		Me.OutputValueText.Name = "outv"
		Me.OutputValueText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OutputValueText.Size = New System.Drawing.Size(33, 20)
		Me.OutputValueText.TabIndex = 21
		'
		'EepromAddressText
		'
		Me.EepromAddressText.AcceptsReturn = True
		Me.EepromAddressText.BackColor = System.Drawing.SystemColors.Window
		Me.EepromAddressText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EepromAddressText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EepromAddressText.Location = New System.Drawing.Point(24, 56)
		Me.EepromAddressText.MaxLength = 0
		Me.EepromAddressText.Name = "eadd"
		Me.EepromAddressText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EepromAddressText.Size = New System.Drawing.Size(17, 20)
		Me.EepromAddressText.TabIndex = 20
		Me.EepromAddressText.Text = "0"
		'
		'EepromDataText
		'
		Me.EepromDataText.AcceptsReturn = True
		Me.EepromDataText.BackColor = System.Drawing.SystemColors.Window
		Me.EepromDataText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EepromDataText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EepromDataText.Location = New System.Drawing.Point(8, 56)
		Me.EepromDataText.MaxLength = 0
		Me.EepromDataText.Name = "edt"
		Me.EepromDataText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EepromDataText.Size = New System.Drawing.Size(17, 20)
		Me.EepromDataText.TabIndex = 19
		Me.EepromDataText.Text = "0"
		'
		'EepromUpdateFlag
		'
		Me.EepromUpdateFlag.BackColor = System.Drawing.SystemColors.Control
		Me.EepromUpdateFlag.Cursor = System.Windows.Forms.Cursors.Default
		Me.EepromUpdateFlag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EepromUpdateFlag.Location = New System.Drawing.Point(56, 48)
		Me.EepromUpdateFlag.Name = "eeupflag"
		Me.EepromUpdateFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EepromUpdateFlag.Size = New System.Drawing.Size(17, 13)
		Me.EepromUpdateFlag.TabIndex = 18
		Me.EepromUpdateFlag.Text = "Check2"
		Me.EepromUpdateFlag.UseVisualStyleBackColor = False
		'
		'XText
		'
		Me.XText.AcceptsReturn = True
		Me.XText.BackColor = System.Drawing.SystemColors.Window
		Me.XText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.XText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.XText.Location = New System.Drawing.Point(48, 64)
		Me.XText.MaxLength = 0
		Me.XText.Name = "X"
		Me.XText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.XText.Size = New System.Drawing.Size(17, 20)
		Me.XText.TabIndex = 17
		Me.XText.Text = "0"
		'
		'NctEnabled
		'
		Me.NctEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.NctEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.NctEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NctEnabled.Location = New System.Drawing.Point(56, 32)
		Me.NctEnabled.Name = "nct"
		Me.NctEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NctEnabled.Size = New System.Drawing.Size(17, 17)
		Me.NctEnabled.TabIndex = 16
		Me.NctEnabled.Text = "Check2"
		Me.NctEnabled.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label3.Location = New System.Drawing.Point(24, 192)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(113, 17)
		Me.Label3.TabIndex = 85
		Me.Label3.Text = "- Inj Tplus"
		'
		'InputTargetVoltageLabel
		'
		Me.InputTargetVoltageLabel.BackColor = System.Drawing.SystemColors.Control
		Me.InputTargetVoltageLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.InputTargetVoltageLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputTargetVoltageLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.InputTargetVoltageLabel.Location = New System.Drawing.Point(184, 192)
		Me.InputTargetVoltageLabel.Name = "itpv"
		Me.InputTargetVoltageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputTargetVoltageLabel.Size = New System.Drawing.Size(129, 17)
		Me.InputTargetVoltageLabel.TabIndex = 89
		Me.InputTargetVoltageLabel.Text = "NC"
		'
		'InputVoltageLabel
		'
		Me.InputVoltageLabel.BackColor = System.Drawing.SystemColors.Control
		Me.InputVoltageLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.InputVoltageLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputVoltageLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.InputVoltageLabel.Location = New System.Drawing.Point(184, 176)
		Me.InputVoltageLabel.Name = "itv"
		Me.InputVoltageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputVoltageLabel.Size = New System.Drawing.Size(129, 17)
		Me.InputVoltageLabel.TabIndex = 88
		Me.InputVoltageLabel.Text = "NC"
		'
		'IntervalTimeLabel
		'
		Me.IntervalTimeLabel.BackColor = System.Drawing.Color.Transparent
		Me.IntervalTimeLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.IntervalTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IntervalTimeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.IntervalTimeLabel.Location = New System.Drawing.Point(24, 176)
		Me.IntervalTimeLabel.Name = "IT"
		Me.IntervalTimeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IntervalTimeLabel.Size = New System.Drawing.Size(81, 17)
		Me.IntervalTimeLabel.TabIndex = 84
		Me.IntervalTimeLabel.Text = "- Inj Time"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(24, 248)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(97, 17)
		Me.Label2.TabIndex = 63
		Me.Label2.Text = "- Pic1Vref"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(24, 232)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(97, 17)
		Me.Label1.TabIndex = 62
		Me.Label1.Text = "- Pic2Vref"
		'
		'RPMEQU
		'
		Me.RPMEQU.BackColor = System.Drawing.SystemColors.Control
		Me.RPMEQU.Cursor = System.Windows.Forms.Cursors.Default
		Me.RPMEQU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RPMEQU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RPMEQU.Location = New System.Drawing.Point(304, 24)
		Me.RPMEQU.Name = "RPMEQU"
		Me.RPMEQU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RPMEQU.Size = New System.Drawing.Size(241, 17)
		Me.RPMEQU.TabIndex = 56
		Me.RPMEQU.Text = "-"
		'
		'RpmDataRateLabel
		'
		Me.RpmDataRateLabel.BackColor = System.Drawing.SystemColors.Control
		Me.RpmDataRateLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.RpmDataRateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RpmDataRateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RpmDataRateLabel.Location = New System.Drawing.Point(184, 24)
		Me.RpmDataRateLabel.Name = "RPMDR"
		Me.RpmDataRateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RpmDataRateLabel.Size = New System.Drawing.Size(89, 17)
		Me.RpmDataRateLabel.TabIndex = 55
		Me.RpmDataRateLabel.Text = "NC"
		'
		'praildr
		'
		Me.praildr.BackColor = System.Drawing.SystemColors.Control
		Me.praildr.Cursor = System.Windows.Forms.Cursors.Default
		Me.praildr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.praildr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.praildr.Location = New System.Drawing.Point(184, 64)
		Me.praildr.Name = "praildr"
		Me.praildr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.praildr.Size = New System.Drawing.Size(129, 17)
		Me.praildr.TabIndex = 54
		Me.praildr.Text = "NC"
		'
		'Line1DataLabel
		'
		Me.Line1DataLabel.BackColor = System.Drawing.SystemColors.Control
		Me.Line1DataLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line1DataLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Line1DataLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Line1DataLabel.Location = New System.Drawing.Point(184, 88)
		Me.Line1DataLabel.Name = "l1dr"
		Me.Line1DataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line1DataLabel.Size = New System.Drawing.Size(145, 17)
		Me.Line1DataLabel.TabIndex = 53
		Me.Line1DataLabel.Text = "NC"
		'
		'Line2DataLabel
		'
		Me.Line2DataLabel.BackColor = System.Drawing.SystemColors.Control
		Me.Line2DataLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Line2DataLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Line2DataLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Line2DataLabel.Location = New System.Drawing.Point(184, 104)
		Me.Line2DataLabel.Name = "l2dr"
		Me.Line2DataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Line2DataLabel.Size = New System.Drawing.Size(121, 17)
		Me.Line2DataLabel.TabIndex = 52
		Me.Line2DataLabel.Text = "NC"
		'
		'MapVoltageLabel
		'
		Me.MapVoltageLabel.BackColor = System.Drawing.SystemColors.Control
		Me.MapVoltageLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.MapVoltageLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MapVoltageLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.MapVoltageLabel.Location = New System.Drawing.Point(184, 48)
		Me.MapVoltageLabel.Name = "MAPVV"
		Me.MapVoltageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MapVoltageLabel.Size = New System.Drawing.Size(137, 17)
		Me.MapVoltageLabel.TabIndex = 51
		Me.MapVoltageLabel.Text = "NC"
		'
		'TargetStatusLabel
		'
		Me.TargetStatusLabel.BackColor = System.Drawing.SystemColors.Control
		Me.TargetStatusLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.TargetStatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TargetStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.TargetStatusLabel.Location = New System.Drawing.Point(184, 152)
		Me.TargetStatusLabel.Name = "TGST"
		Me.TargetStatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TargetStatusLabel.Size = New System.Drawing.Size(129, 17)
		Me.TargetStatusLabel.TabIndex = 50
		Me.TargetStatusLabel.Text = "NC"
		'
		'TransmitDataLabel
		'
		Me.TransmitDataLabel.BackColor = System.Drawing.SystemColors.Control
		Me.TransmitDataLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.TransmitDataLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TransmitDataLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.TransmitDataLabel.Location = New System.Drawing.Point(184, 136)
		Me.TransmitDataLabel.Name = "TRDT"
		Me.TransmitDataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TransmitDataLabel.Size = New System.Drawing.Size(153, 17)
		Me.TransmitDataLabel.TabIndex = 49
		Me.TransmitDataLabel.Text = "NC"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(424, 56)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(57, 17)
		Me.Label23.TabIndex = 47
		Me.Label23.Text = "DataCom"
		Me.Label23.Visible = False
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label38.Location = New System.Drawing.Point(24, 48)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(49, 17)
		Me.Label38.TabIndex = 46
		Me.Label38.Text = "- Map"
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label39.Location = New System.Drawing.Point(24, 24)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(49, 17)
		Me.Label39.TabIndex = 45
		Me.Label39.Text = "- RPM"
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label41.Location = New System.Drawing.Point(24, 64)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(57, 17)
		Me.Label41.TabIndex = 44
		Me.Label41.Text = "- Prail"
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label42.Location = New System.Drawing.Point(24, 88)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(41, 17)
		Me.Label42.TabIndex = 43
		Me.Label42.Text = "- L1"
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label43.Location = New System.Drawing.Point(24, 104)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(41, 17)
		Me.Label43.TabIndex = 42
		Me.Label43.Text = "- L2"
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label44.Location = New System.Drawing.Point(24, 136)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(57, 17)
		Me.Label44.TabIndex = 41
		Me.Label44.Text = "- Trid"
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.Transparent
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label45.Location = New System.Drawing.Point(24, 152)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(65, 17)
		Me.Label45.TabIndex = 40
		Me.Label45.Text = "- Tgas"
		'
		'newuptime
		'
		Me.newuptime.Interval = 2000
		'
		'FirmwareUpdateTimer
		'
		Me.FirmwareUpdateTimer.Enabled = True
		Me.FirmwareUpdateTimer.Interval = 50
		'
		'TransmitRetryTimer
		'
		Me.TransmitRetryTimer.Enabled = True
		'
		'SendDataTimer
		'
		Me.SendDataTimer.Interval = 1
		'
		'ReadWait
		'
		Me.ReadWait.Interval = 500
		'
		'DataMonitorForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(603, 325)
		Me.ControlBox = False
		Me.Controls.Add(Me.Datrep)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(203, 315)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "dtREP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Data Monitor"
		Me.Datrep.ResumeLayout(False)
		Me.Datrep.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.GroupBn.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		CType(Me.CommPort, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ReportGroupBox.ResumeLayout(False)
		Me.ReportGroupBox.PerformLayout()
		Me.DataMemoryGroupBox.ResumeLayout(False)
		Me.DataMemoryGroupBox.PerformLayout()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputBitChecks, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
