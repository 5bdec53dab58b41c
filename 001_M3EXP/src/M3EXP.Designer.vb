Partial Class M3EXP
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panelmain As System.Windows.Forms.Panel
    Friend WithEvents Labeltit As System.Windows.Forms.Label
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents intmon2 As System.Windows.Forms.Label
    Friend WithEvents INTMON As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FrameProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents frame_monitor As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Chart2 As SoftwareFX.ChartFX.Chart
    Friend WithEvents frame_iniezione As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents FLabelPet As System.Windows.Forms.Label
    Friend WithEvents FLabelGas As System.Windows.Forms.Label
    Friend WithEvents Labeltgas As System.Windows.Forms.Label
    Friend WithEvents Labeltpet As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents g4s As System.Windows.Forms.PictureBox
    Friend WithEvents Injector4Led As System.Windows.Forms.PictureBox
    Friend WithEvents g3s As System.Windows.Forms.PictureBox
    Friend WithEvents Injector3Led As System.Windows.Forms.PictureBox
    Friend WithEvents g2s As System.Windows.Forms.PictureBox
    Friend WithEvents Injector2Led As System.Windows.Forms.PictureBox
    Friend WithEvents g1s As System.Windows.Forms.PictureBox
    Friend WithEvents Injector1Led As System.Windows.Forms.PictureBox
    Friend WithEvents pg1s As System.Windows.Forms.PictureBox
    Friend WithEvents Injector5Led As System.Windows.Forms.PictureBox
    Friend WithEvents g5s As System.Windows.Forms.PictureBox
    Friend WithEvents g6s As System.Windows.Forms.PictureBox
    Friend WithEvents g7s As System.Windows.Forms.PictureBox
    Friend WithEvents g8s As System.Windows.Forms.PictureBox
    Friend WithEvents EMULAB As System.Windows.Forms.Label
    Friend WithEvents emups As System.Windows.Forms.PictureBox
    Friend WithEvents EVGS As System.Windows.Forms.PictureBox
    Friend WithEvents p8s As System.Windows.Forms.PictureBox
    Friend WithEvents p7s As System.Windows.Forms.PictureBox
    Friend WithEvents p6s As System.Windows.Forms.PictureBox
    Friend WithEvents p5s As System.Windows.Forms.PictureBox
    Friend WithEvents EVGSC As System.Windows.Forms.Label
    Friend WithEvents c4 As System.Windows.Forms.Label
    Friend WithEvents c3 As System.Windows.Forms.Label
    Friend WithEvents c2 As System.Windows.Forms.Label
    Friend WithEvents c1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents p1sc As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As SoftwareFX.ChartFX.Chart
    Friend WithEvents frame_commutatore As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents IconLed4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents IconLed3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents IconLedSync As System.Windows.Forms.PictureBox
    Friend WithEvents IconLedRun As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents IconLed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents IconLed1 As System.Windows.Forms.PictureBox
    Friend WithEvents IconLedRed As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents STATOLAB As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WriteButton As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ReadButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ssound As System.Windows.Forms.CheckBox
    Friend WithEvents bkbutt5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LscComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents deccomm As System.Windows.Forms.CheckBox
    Friend WithEvents presscomm As System.Windows.Forms.CheckBox
    Friend WithEvents acommp As System.Windows.Forms.CheckBox
    Friend WithEvents acomm As System.Windows.Forms.CheckBox
    Friend WithEvents tcomm As System.Windows.Forms.CheckBox
    Friend WithEvents bkbutt0 As System.Windows.Forms.Panel
    Friend WithEvents SwapTemperatureCombo As System.Windows.Forms.ComboBox
    Friend WithEvents lblu0 As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents bkbutt1 As System.Windows.Forms.Panel
    Friend WithEvents ColdTemperatureCombo As System.Windows.Forms.ComboBox
    Friend WithEvents lblu1 As System.Windows.Forms.Label
    Friend WithEvents lblcnt1 As System.Windows.Forms.Label
    Friend WithEvents bkbutt2 As System.Windows.Forms.Panel
    Friend WithEvents tacp As System.Windows.Forms.ComboBox
    Friend WithEvents lblu2 As System.Windows.Forms.Label
    Friend WithEvents lblcnt2 As System.Windows.Forms.Label
    Friend WithEvents bkbutt3 As System.Windows.Forms.Panel
    Friend WithEvents compresst As System.Windows.Forms.ComboBox
    Friend WithEvents lblcnt3 As System.Windows.Forms.Label
    Friend WithEvents lblu3 As System.Windows.Forms.Label
    Friend WithEvents bkbutt4 As System.Windows.Forms.Panel
    Friend WithEvents comdepresst As System.Windows.Forms.ComboBox
    Friend WithEvents lblcnt4 As System.Windows.Forms.Label
    Friend WithEvents lblu4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labelfw As System.Windows.Forms.Label
    Friend WithEvents labelhw As System.Windows.Forms.Label
    Friend WithEvents FirmwareVersionLabel As System.Windows.Forms.Label
    Friend WithEvents HardwareVersionLabel As System.Windows.Forms.Label
    Friend WithEvents instdt As System.Windows.Forms.Label
    Friend WithEvents instll As System.Windows.Forms.Label
    Friend WithEvents serno As System.Windows.Forms.Label
    Friend WithEvents PortID As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents txled As System.Windows.Forms.PictureBox
    Friend WithEvents rxled As System.Windows.Forms.PictureBox
    Friend WithEvents connect As System.Windows.Forms.CheckBox
    Friend WithEvents MonitFrame As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RpmLabel As System.Windows.Forms.Label
    Friend WithEvents contagiri As KineticaRT.Controls.Dial
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents etgas As System.Windows.Forms.Label
    Friend WithEvents etrid As System.Windows.Forms.Label
    Friend WithEvents Termometro_acqua As KineticaRT.Controls.Dial
    Friend WithEvents termometro_gas As KineticaRT.Controls.Dial
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents epgas As System.Windows.Forms.Label
    Friend WithEvents MapPressureLabel As System.Windows.Forms.Label
    Friend WithEvents manometro_gas As KineticaRT.Controls.Dial
    Friend WithEvents manometro_map As KineticaRT.Controls.Dial
    Friend WithEvents readtime As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents dcktimer As System.Windows.Forms.Timer
    Friend WithEvents AboutFrame As System.Windows.Forms.GroupBox
    Public WithEvents SetupFrame As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents micrologobox As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CensVel As System.Windows.Forms.Timer
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ll4 As System.Windows.Forms.LinkLabel
    Friend WithEvents EmailLink As System.Windows.Forms.LinkLabel
    Friend WithEvents WebLink As System.Windows.Forms.LinkLabel
    Friend WithEvents scl6 As System.Windows.Forms.LinkLabel
    Friend WithEvents scl5 As System.Windows.Forms.LinkLabel
    Friend WithEvents scl4 As System.Windows.Forms.LinkLabel
    Friend WithEvents scl3 As System.Windows.Forms.LinkLabel
    Friend WithEvents scl2 As System.Windows.Forms.LinkLabel
    Friend WithEvents scl1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ll3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Timer3 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M3EXP))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panelmain = New System.Windows.Forms.Panel()
        Me.Labeltit = New System.Windows.Forms.Label()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.intmon2 = New System.Windows.Forms.Label()
        Me.INTMON = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.FrameProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.frame_monitor = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Chart2 = New SoftwareFX.ChartFX.Chart()
        Me.frame_iniezione = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FLabelPet = New System.Windows.Forms.Label()
        Me.FLabelGas = New System.Windows.Forms.Label()
        Me.Labeltgas = New System.Windows.Forms.Label()
        Me.Labeltpet = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.g4s = New System.Windows.Forms.PictureBox()
        Me.Injector4Led = New System.Windows.Forms.PictureBox()
        Me.g3s = New System.Windows.Forms.PictureBox()
        Me.Injector3Led = New System.Windows.Forms.PictureBox()
        Me.g2s = New System.Windows.Forms.PictureBox()
        Me.Injector2Led = New System.Windows.Forms.PictureBox()
        Me.g1s = New System.Windows.Forms.PictureBox()
        Me.Injector1Led = New System.Windows.Forms.PictureBox()
        Me.pg1s = New System.Windows.Forms.PictureBox()
        Me.Injector5Led = New System.Windows.Forms.PictureBox()
        Me.g5s = New System.Windows.Forms.PictureBox()
        Me.g6s = New System.Windows.Forms.PictureBox()
        Me.g7s = New System.Windows.Forms.PictureBox()
        Me.g8s = New System.Windows.Forms.PictureBox()
        Me.EMULAB = New System.Windows.Forms.Label()
        Me.emups = New System.Windows.Forms.PictureBox()
        Me.EVGS = New System.Windows.Forms.PictureBox()
        Me.p8s = New System.Windows.Forms.PictureBox()
        Me.p7s = New System.Windows.Forms.PictureBox()
        Me.p6s = New System.Windows.Forms.PictureBox()
        Me.p5s = New System.Windows.Forms.PictureBox()
        Me.EVGSC = New System.Windows.Forms.Label()
        Me.c4 = New System.Windows.Forms.Label()
        Me.c3 = New System.Windows.Forms.Label()
        Me.c2 = New System.Windows.Forms.Label()
        Me.c1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.p1sc = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Chart1 = New SoftwareFX.ChartFX.Chart()
        Me.frame_commutatore = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.IconLed4 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.IconLed3 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.IconLedSync = New System.Windows.Forms.PictureBox()
        Me.IconLedRun = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.IconLed2 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IconLed1 = New System.Windows.Forms.PictureBox()
        Me.IconLedRed = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.STATOLAB = New System.Windows.Forms.Label()
        Me.SetupFrame = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ssound = New System.Windows.Forms.CheckBox()
        Me.bkbutt5 = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LscComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.deccomm = New System.Windows.Forms.CheckBox()
        Me.presscomm = New System.Windows.Forms.CheckBox()
        Me.acommp = New System.Windows.Forms.CheckBox()
        Me.acomm = New System.Windows.Forms.CheckBox()
        Me.tcomm = New System.Windows.Forms.CheckBox()
        Me.bkbutt0 = New System.Windows.Forms.Panel()
        Me.SwapTemperatureCombo = New System.Windows.Forms.ComboBox()
        Me.lblu0 = New System.Windows.Forms.Label()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.bkbutt1 = New System.Windows.Forms.Panel()
        Me.ColdTemperatureCombo = New System.Windows.Forms.ComboBox()
        Me.lblu1 = New System.Windows.Forms.Label()
        Me.lblcnt1 = New System.Windows.Forms.Label()
        Me.bkbutt2 = New System.Windows.Forms.Panel()
        Me.tacp = New System.Windows.Forms.ComboBox()
        Me.lblu2 = New System.Windows.Forms.Label()
        Me.lblcnt2 = New System.Windows.Forms.Label()
        Me.bkbutt3 = New System.Windows.Forms.Panel()
        Me.compresst = New System.Windows.Forms.ComboBox()
        Me.lblcnt3 = New System.Windows.Forms.Label()
        Me.lblu3 = New System.Windows.Forms.Label()
        Me.bkbutt4 = New System.Windows.Forms.Panel()
        Me.comdepresst = New System.Windows.Forms.ComboBox()
        Me.lblcnt4 = New System.Windows.Forms.Label()
        Me.lblu4 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labelfw = New System.Windows.Forms.Label()
        Me.labelhw = New System.Windows.Forms.Label()
        Me.FirmwareVersionLabel = New System.Windows.Forms.Label()
        Me.HardwareVersionLabel = New System.Windows.Forms.Label()
        Me.instdt = New System.Windows.Forms.Label()
        Me.instll = New System.Windows.Forms.Label()
        Me.serno = New System.Windows.Forms.Label()
        Me.PortID = New System.Windows.Forms.ComboBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.txled = New System.Windows.Forms.PictureBox()
        Me.rxled = New System.Windows.Forms.PictureBox()
        Me.connect = New System.Windows.Forms.CheckBox()
        Me.MonitFrame = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RpmLabel = New System.Windows.Forms.Label()
        Me.contagiri = New KineticaRT.Controls.Dial()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.etgas = New System.Windows.Forms.Label()
        Me.etrid = New System.Windows.Forms.Label()
        Me.Termometro_acqua = New KineticaRT.Controls.Dial()
        Me.termometro_gas = New KineticaRT.Controls.Dial()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.epgas = New System.Windows.Forms.Label()
        Me.MapPressureLabel = New System.Windows.Forms.Label()
        Me.manometro_gas = New KineticaRT.Controls.Dial()
        Me.manometro_map = New KineticaRT.Controls.Dial()
        Me.readtime = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dcktimer = New System.Windows.Forms.Timer(Me.components)
        Me.AboutFrame = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.micrologobox = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CensVel = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ll4 = New System.Windows.Forms.LinkLabel()
        Me.EmailLink = New System.Windows.Forms.LinkLabel()
        Me.WebLink = New System.Windows.Forms.LinkLabel()
        Me.scl6 = New System.Windows.Forms.LinkLabel()
        Me.scl5 = New System.Windows.Forms.LinkLabel()
        Me.scl4 = New System.Windows.Forms.LinkLabel()
        Me.scl3 = New System.Windows.Forms.LinkLabel()
        Me.scl2 = New System.Windows.Forms.LinkLabel()
        Me.scl1 = New System.Windows.Forms.LinkLabel()
        Me.ll3 = New System.Windows.Forms.LinkLabel()
        Me.Process1 = New System.Diagnostics.Process()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelmain.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.frame_monitor.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.frame_iniezione.SuspendLayout()
        CType(Me.g4s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Injector4Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g3s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Injector3Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g2s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Injector2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g1s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Injector1Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pg1s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Injector5Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g5s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g6s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g7s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g8s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.emups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EVGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5s, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frame_commutatore.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.IconLed4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.IconLed3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.IconLedSync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconLedRun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.IconLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.IconLed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconLedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SetupFrame.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.bkbutt0.SuspendLayout()
        Me.bkbutt1.SuspendLayout()
        Me.bkbutt2.SuspendLayout()
        Me.bkbutt3.SuspendLayout()
        Me.bkbutt4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.txled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rxled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonitFrame.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.AboutFrame.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.micrologobox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 377)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.PictureBox11)
        Me.Panel6.Controls.Add(Me.PictureBox10)
        Me.Panel6.Controls.Add(Me.PictureBox9)
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Panel6.Controls.Add(Me.PictureBox7)
        Me.Panel6.Controls.Add(Me.Panelmain)
        Me.Panel6.Controls.Add(Me.logo)
        Me.Panel6.Controls.Add(Me.LinkLabel4)
        Me.Panel6.Controls.Add(Me.LinkLabel6)
        Me.Panel6.Controls.Add(Me.LinkLabel3)
        Me.Panel6.Controls.Add(Me.LinkLabel2)
        Me.Panel6.Controls.Add(Me.LinkLabel1)
        Me.Panel6.Location = New System.Drawing.Point(4, 14)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(183, 360)
        Me.Panel6.TabIndex = 8
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = My.Resources.Resources.btn_close2
        Me.PictureBox11.Location = New System.Drawing.Point(2, 322)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.TabIndex = 18
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox10.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = My.Resources.Resources.Alert3
        Me.PictureBox10.Location = New System.Drawing.Point(1, 181)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.TabIndex = 17
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.ErrorImage = CType(resources.GetObject("PictureBox9.ErrorImage"), System.Drawing.Image)
        Me.PictureBox9.Image = My.Resources.Resources.ArrangeSideBySideHS
        Me.PictureBox9.Location = New System.Drawing.Point(1, 142)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(8)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.TabIndex = 16
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.OptionsHS
        Me.PictureBox8.Location = New System.Drawing.Point(1, 102)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.TabIndex = 15
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.FullScreen
        Me.PictureBox7.Location = New System.Drawing.Point(1, 62)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabIndex = 14
        Me.PictureBox7.TabStop = False
        '
        'Panelmain
        '
        Me.Panelmain.Controls.Add(Me.Labeltit)
        Me.Panelmain.Location = New System.Drawing.Point(0, 0)
        Me.Panelmain.Name = "Panelmain"
        Me.Panelmain.Size = New System.Drawing.Size(180, 42)
        Me.Panelmain.TabIndex = 13
        '
        'Labeltit
        '
        Me.Labeltit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltit.Location = New System.Drawing.Point(1, 1)
        Me.Labeltit.Name = "Labeltit"
        Me.Labeltit.Size = New System.Drawing.Size(176, 36)
        Me.Labeltit.TabIndex = 0
        Me.Labeltit.Text = "Titolo"
        Me.Labeltit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'logo
        '
        Me.logo.Location = New System.Drawing.Point(1, 246)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(175, 69)
        Me.logo.TabIndex = 12
        Me.logo.TabStop = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.LightBlue
        Me.LinkLabel4.LinkColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(33, 179)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(146, 34)
        Me.LinkLabel4.TabIndex = 11
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Tag = "About"
        Me.LinkLabel4.Text = "LinkLabel4"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel6
        '
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel6.LinkColor = System.Drawing.Color.White
        Me.LinkLabel6.Location = New System.Drawing.Point(46, 321)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(127, 34)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Tag = "Exit"
        Me.LinkLabel6.Text = "LinkLabel6"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.LightBlue
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(33, 140)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(146, 34)
        Me.LinkLabel3.TabIndex = 10
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Tag = "Diagrams"
        Me.LinkLabel3.Text = "LinkLabel3"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.LightBlue
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(33, 101)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(146, 34)
        Me.LinkLabel2.TabIndex = 9
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = "Setup"
        Me.LinkLabel2.Text = "LinkLabel2"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.LightBlue
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(33, 65)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(149, 31)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "Real Time Monitor"
        Me.LinkLabel1.Text = "LinkLabel1"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox9.Controls.Add(Me.intmon2)
        Me.GroupBox9.Controls.Add(Me.INTMON)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 378)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(190, 113)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        '
        'intmon2
        '
        Me.intmon2.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.intmon2.Font = New System.Drawing.Font("LcdD", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intmon2.Location = New System.Drawing.Point(5, 41)
        Me.intmon2.Name = "intmon2"
        Me.intmon2.Size = New System.Drawing.Size(181, 69)
        Me.intmon2.TabIndex = 5
        '
        'INTMON
        '
        Me.INTMON.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.INTMON.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.INTMON.Font = New System.Drawing.Font("LcdD", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INTMON.Location = New System.Drawing.Point(4, 11)
        Me.INTMON.Name = "INTMON"
        Me.INTMON.Size = New System.Drawing.Size(183, 99)
        Me.INTMON.TabIndex = 4
        Me.INTMON.Text = "Disconnesso"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(4, 13)
        Me.Label24.MaximumSize = New System.Drawing.Size(430, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(175, 0)
        Me.Label24.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(7, 15)
        Me.Label23.MaximumSize = New System.Drawing.Size(430, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(172, 0)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Disconnected"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrameProgressBar, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 601)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(909, 23)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'FrameProgressBar
        '
        Me.FrameProgressBar.MarqueeAnimationSpeed = 500
        Me.FrameProgressBar.Name = "ToolStripStatusLabel1"
        Me.FrameProgressBar.Size = New System.Drawing.Size(193, 17)
        Me.FrameProgressBar.Step = 1
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(380, 18)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(80, 18)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel4.LinkColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(140, 18)
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel5.LinkColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(80, 18)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(80, 18)
        Me.ToolStripStatusLabel6.Text = "ToolStripStatusLabel6"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(Me.CheckBox11)
        Me.GroupBox6.Controls.Add(Me.CheckBox15)
        Me.GroupBox6.Controls.Add(Me.CheckBox16)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.GroupBox6.Location = New System.Drawing.Point(489, 211)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(215, 212)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "Signals"
        Me.GroupBox6.Text = "GroupBox6"
        '
        'CheckBox12
        '
        Me.CheckBox12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox12.Location = New System.Drawing.Point(26, 175)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox12.TabIndex = 49
        Me.CheckBox12.Tag = "InjMonitor"
        Me.CheckBox12.Text = "Monitor iniezione"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox11.Location = New System.Drawing.Point(26, 145)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox11.TabIndex = 48
        Me.CheckBox11.Tag = "Multimonitor"
        Me.CheckBox11.Text = "Monitor"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox15.Location = New System.Drawing.Point(26, 115)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox15.TabIndex = 47
        Me.CheckBox15.Tag = "tgas"
        Me.CheckBox15.Text = "Temperatura gas"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox16.Location = New System.Drawing.Point(26, 85)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox16.TabIndex = 46
        Me.CheckBox16.Tag = "trid"
        Me.CheckBox16.Text = "Temperatura acqua"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox10.Location = New System.Drawing.Point(26, 55)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox10.TabIndex = 40
        Me.CheckBox10.Tag = "snamepgas"
        Me.CheckBox10.Text = "Pressione Gas"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox9.Location = New System.Drawing.Point(26, 25)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 25)
        Me.CheckBox9.TabIndex = 39
        Me.CheckBox9.Tag = "snamemap"
        Me.CheckBox9.Text = "MAP"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'frame_monitor
        '
        Me.frame_monitor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.frame_monitor.BackColor = System.Drawing.Color.Gainsboro
        Me.frame_monitor.Controls.Add(Me.Label8)
        Me.frame_monitor.Controls.Add(Me.Label7)
        Me.frame_monitor.Controls.Add(Me.PictureBox4)
        Me.frame_monitor.Controls.Add(Me.PictureBox5)
        Me.frame_monitor.Controls.Add(Me.RadioButton2)
        Me.frame_monitor.Controls.Add(Me.Panel8)
        Me.frame_monitor.Controls.Add(Me.CheckBox7)
        Me.frame_monitor.Controls.Add(Me.CheckBox8)
        Me.frame_monitor.Controls.Add(Me.CheckBox5)
        Me.frame_monitor.Controls.Add(Me.CheckBox6)
        Me.frame_monitor.Controls.Add(Me.CheckBox3)
        Me.frame_monitor.Controls.Add(Me.CheckBox4)
        Me.frame_monitor.Controls.Add(Me.CheckBox2)
        Me.frame_monitor.Controls.Add(Me.CheckBox1)
        Me.frame_monitor.Controls.Add(Me.RadioButton1)
        Me.frame_monitor.Controls.Add(Me.Chart2)
        Me.frame_monitor.Location = New System.Drawing.Point(3, 210)
        Me.frame_monitor.Margin = New System.Windows.Forms.Padding(2, 1, 1, 1)
        Me.frame_monitor.Name = "frame_monitor"
        Me.frame_monitor.Size = New System.Drawing.Size(483, 223)
        Me.frame_monitor.TabIndex = 11
        Me.frame_monitor.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("LcdD", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(210, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(196, 21)
        Me.Label8.TabIndex = 151
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("LcdD", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 21)
        Me.Label7.TabIndex = 150
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox4.Image = My.Resources.Resources.GRAPH07
        Me.PictureBox4.Location = New System.Drawing.Point(453, 158)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 149
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox5.Image = My.Resources.Resources.Trend1
        Me.PictureBox5.Location = New System.Drawing.Point(421, 158)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 148
        Me.PictureBox5.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton2.Checked = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(407, 160)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 3, 1, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 33
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.Label21)
        Me.Panel8.Location = New System.Drawing.Point(16, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(450, 120)
        Me.Panel8.TabIndex = 146
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Lime
        Me.Label21.Location = New System.Drawing.Point(3, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(444, 80)
        Me.Label21.TabIndex = 0
        Me.Label21.Tag = "welcome"
        Me.Label21.Text = "Welcome"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox7
        '
        Me.CheckBox7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox7.ForeColor = System.Drawing.Color.Lime
        Me.CheckBox7.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox7.Location = New System.Drawing.Point(362, 200)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox7.TabIndex = 45
        Me.CheckBox7.Tag = "gas"
        Me.CheckBox7.Text = "Gas"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.ForeColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.CheckBox8.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox8.Location = New System.Drawing.Point(362, 180)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox8.TabIndex = 44
        Me.CheckBox8.Tag = "Petrol"
        Me.CheckBox8.Text = "Benzina"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox5.Location = New System.Drawing.Point(242, 200)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox5.TabIndex = 43
        Me.CheckBox5.Tag = "tgas"
        Me.CheckBox5.Text = "Temperatura gas"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Red
        Me.CheckBox6.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Location = New System.Drawing.Point(242, 180)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox6.TabIndex = 42
        Me.CheckBox6.Tag = "trid"
        Me.CheckBox6.Text = "Temperatura acqua"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBox3.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.Location = New System.Drawing.Point(122, 200)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox3.TabIndex = 41
        Me.CheckBox3.Tag = "Lambda2"
        Me.CheckBox3.Text = "Lambda2"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.CheckBox4.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Location = New System.Drawing.Point(122, 180)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox4.TabIndex = 40
        Me.CheckBox4.Tag = "Lambda1"
        Me.CheckBox4.Text = "Lambda 1"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.FromArgb(192, 192, 0)
        Me.CheckBox2.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.Location = New System.Drawing.Point(2, 200)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox2.TabIndex = 39
        Me.CheckBox2.Tag = "snamepgas"
        Me.CheckBox2.Text = "Pressione Gas"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.CheckBox1.Image = My.Resources.Resources.led_piccolo_grigio
        Me.CheckBox1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(2, 180)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox1.TabIndex = 38
        Me.CheckBox1.Tag = "snamemap"
        Me.CheckBox1.Text = "MAP"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(438, 160)
        Me.InitializeComponentCharts()
        Me.InitializeComponentSetup()
        Me.InitializeComponentAbout()
    End Sub
End Class
