Partial Class M3EXP
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentAbout()
        Dim Needle4 As KineticaRT.Controls.DialNeedle = New KineticaRT.Controls.DialNeedle
        Dim Needle5 As KineticaRT.Controls.DialNeedle = New KineticaRT.Controls.DialNeedle
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 206)
        Me.GroupBox2.TabIndex = 142
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "Pressures"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'epgas
        '
        Me.epgas.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.epgas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.epgas.Font = New System.Drawing.Font("LcdD", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.epgas.ForeColor = System.Drawing.Color.Black
        Me.epgas.Location = New System.Drawing.Point(151, 162)
        Me.epgas.Name = "epgas"
        Me.epgas.Size = New System.Drawing.Size(139, 38)
        Me.epgas.TabIndex = 10
        Me.epgas.Text = "-.-- Bar"
        Me.epgas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MapPressureLabel
        '
        Me.MapPressureLabel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.MapPressureLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MapPressureLabel.Font = New System.Drawing.Font("LcdD", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MapPressureLabel.ForeColor = System.Drawing.Color.Black
        Me.MapPressureLabel.Location = New System.Drawing.Point(6, 163)
        Me.MapPressureLabel.Name = "MapPressureLabel"
        Me.MapPressureLabel.Size = New System.Drawing.Size(139, 38)
        Me.MapPressureLabel.TabIndex = 9
        Me.MapPressureLabel.Text = "-.-- Bar"
        Me.MapPressureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'manometro_gas
        '
        Me.manometro_gas.BackColor = System.Drawing.Color.Black
        Me.manometro_gas.BorderColor = System.Drawing.Color.DarkGray
        Me.manometro_gas.BorderStyle = KineticaRT.Controls.BorderStyles.Layered
        Me.manometro_gas.BorderWidth = 9.0R
        Me.manometro_gas.Enabled = True
        Me.manometro_gas.Font = New System.Drawing.Font("BankGothic Lt BT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manometro_gas.ForeColor = System.Drawing.Color.White
        Me.manometro_gas.Location = New System.Drawing.Point(135, 10)
        Me.manometro_gas.Margin = New System.Windows.Forms.Padding(1, 3, 3, 0)
        Me.manometro_gas.Name = "manometro_gas"
        Needle4.Color = System.Drawing.Color.Yellow
        Needle4.Destination = "1"
        Needle4.FillColor = System.Drawing.Color.Yellow
        Needle4.FillEnabled = True
        Needle4.FillFinish = 1.0R
        Needle4.FillStart = 0.87R
        Needle4.FillStyle = KineticaRT.Controls.FillStyles.DialToFill
        Needle4.Length = 0.9R
        Needle4.Maximum = 2.5R
        Needle4.UpdateOnDrag = False
        Needle4.Width = 0.098R
        Me.manometro_gas.Needle = Needle4
        Me.manometro_gas.Scale.AutoAdjust = False
        Me.manometro_gas.Scale.Color = System.Drawing.Color.White
        Me.manometro_gas.Scale.DecimalPlaces = 1
        Me.manometro_gas.Scale.LabelAfter = 1
        Me.manometro_gas.Scale.LineWidth = 2.0R
        Me.manometro_gas.Scale.MajorMarksRepeat = 0.5R
        Me.manometro_gas.Scale.Maximum = 2.5R
        Me.manometro_gas.Scale.Position = 0.88R
        Me.manometro_gas.Scale.SweepAngle = 270.0R
        Me.manometro_gas.Scale.ZeroAngle = 180.0R
        Me.manometro_gas.Shape = KineticaRT.Controls.Shapes.RoundedSquare
        Me.manometro_gas.Size = New System.Drawing.Size(158, 149)
        Me.manometro_gas.TabIndex = 8
        Me.manometro_gas.Tag = "pgas"
        Me.manometro_gas.TextPosition = 0.25R
        Me.manometro_gas.UseSourceFormat = False
        '
        'manometro_map
        '
        Me.manometro_map.BackColor = System.Drawing.Color.Black
        Me.manometro_map.BorderColor = System.Drawing.Color.DarkGray
        Me.manometro_map.BorderStyle = KineticaRT.Controls.BorderStyles.Layered
        Me.manometro_map.BorderWidth = 9.0R
        Me.manometro_map.CornerRadius = 10
        Me.manometro_map.Enabled = True
        Me.manometro_map.Font = New System.Drawing.Font("BankGothic Lt BT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manometro_map.ForeColor = System.Drawing.Color.White
        Me.manometro_map.Location = New System.Drawing.Point(1, 10)
        Me.manometro_map.Margin = New System.Windows.Forms.Padding(3, 3, 2, 1)
        Me.manometro_map.Name = "manometro_map"
        Needle5.AutoReturn = True
        Needle5.Color = System.Drawing.Color.Green
        Needle5.DefaultValue = 0.2R
        Needle5.Destination = "0"
        Needle5.FillColor = System.Drawing.Color.Lime
        Needle5.FillEnabled = True
        Needle5.FillFinish = 1.0R
        Needle5.FillStart = 0.87R
        Needle5.FillStyle = KineticaRT.Controls.FillStyles.DialToFill
        Needle5.Length = 0.9R
        Needle5.Maximum = 1.2R
        Needle5.Minimum = 0.2R
        Needle5.Source = "chmap"
        Needle5.UpdateOnDrag = False
        Needle5.Width = 0.098R
        Me.manometro_map.Needle = Needle5
        Me.manometro_map.Scale.Color = System.Drawing.Color.White
        Me.manometro_map.Scale.DecimalPlaces = 1
        Me.manometro_map.Scale.LineWidth = 2.0R
        Me.manometro_map.Scale.MajorMarksRepeat = 0.2R
        Me.manometro_map.Scale.MajorMarksStart = 0.2R
        Me.manometro_map.Scale.Maximum = 1.21R
        Me.manometro_map.Scale.Minimum = 0.2R
        Me.manometro_map.Scale.Position = 0.88R
        Me.manometro_map.Scale.SweepAngle = 270.0R
        Me.manometro_map.Scale.ZeroAngle = 180.0R
        Me.manometro_map.Shape = KineticaRT.Controls.Shapes.RoundedSquare
        Me.manometro_map.Size = New System.Drawing.Size(163, 149)
        Me.manometro_map.TabIndex = 7
        Me.manometro_map.Tag = "MAP"
        Me.manometro_map.TextPosition = 0.25R
        Me.manometro_map.UseSourceFormat = False
        '
        'readtime
        '
        Me.readtime.Interval = 2000
        '
        'AboutFrame
        '
        Me.AboutFrame.Controls.Add(Me.GroupBox20)
        Me.AboutFrame.Controls.Add(Me.GroupBox19)
        Me.AboutFrame.Controls.Add(Me.GroupBox10)
        Me.AboutFrame.Location = New System.Drawing.Point(197, 3)
        Me.AboutFrame.Name = "AboutFrame"
        Me.AboutFrame.Size = New System.Drawing.Size(710, 595)
        Me.AboutFrame.TabIndex = 145
        Me.AboutFrame.TabStop = False
        Me.AboutFrame.Tag = ""
        Me.AboutFrame.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label12)
        Me.GroupBox20.Controls.Add(Me.micrologobox)
        Me.GroupBox20.Controls.Add(Me.Label5)
        Me.GroupBox20.Controls.Add(Me.PictureBox12)
        Me.GroupBox20.Location = New System.Drawing.Point(29, 387)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(647, 200)
        Me.GroupBox20.TabIndex = 2
        Me.GroupBox20.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(491, 13)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 12)
        Me.Label12.TabIndex = 36
        Me.Label12.Tag = "Developed by"
        Me.Label12.Text = "Developed by"
        '
        'micrologobox
        '
        Me.micrologobox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.micrologobox.BackColor = System.Drawing.Color.LightSlateGray
        Me.micrologobox.Image = Global.M3EXP.My.Resources.Resources.RendaRa_MicroLogo1
        Me.micrologobox.Location = New System.Drawing.Point(556, 12)
        Me.micrologobox.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.micrologobox.Name = "micrologobox"
        Me.micrologobox.Padding = New System.Windows.Forms.Padding(4)
        Me.micrologobox.Size = New System.Drawing.Size(77, 26)
        Me.micrologobox.TabIndex = 35
        Me.micrologobox.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(627, 88)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Azienda"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(6, 9)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(631, 185)
        Me.PictureBox12.TabIndex = 13
        Me.PictureBox12.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.PictureBox1)
        Me.GroupBox19.Location = New System.Drawing.Point(29, 69)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(647, 317)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(94, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(452, 305)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Location = New System.Drawing.Point(29, 7)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(647, 61)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(635, 42)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Produttore Titolo Applicazione Vesione"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CensVel
        '
        Me.CensVel.Interval = 1000
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button7)
        Me.GroupBox21.Controls.Add(Me.Button6)
        Me.GroupBox21.Controls.Add(Me.PictureBox17)
        Me.GroupBox21.Controls.Add(Me.PictureBox6)
        Me.GroupBox21.Controls.Add(Me.ll4)
        Me.GroupBox21.Controls.Add(Me.EmailLink)
        Me.GroupBox21.Controls.Add(Me.WebLink)
        Me.GroupBox21.Controls.Add(Me.scl6)
        Me.GroupBox21.Controls.Add(Me.scl5)
        Me.GroupBox21.Controls.Add(Me.scl4)
        Me.GroupBox21.Controls.Add(Me.scl3)
        Me.GroupBox21.Controls.Add(Me.scl2)
        Me.GroupBox21.Controls.Add(Me.scl1)
        Me.GroupBox21.Controls.Add(Me.ll3)
        Me.GroupBox21.Location = New System.Drawing.Point(198, 1)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(709, 597)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Tag = "Diagrams"
        Me.GroupBox21.Text = "Diagrams"
        Me.GroupBox21.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(398, 541)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(265, 47)
        Me.Button7.TabIndex = 36
        Me.Button7.Tag = "updatelink"
        Me.Button7.Text = "updatelink"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(40, 541)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(265, 47)
        Me.Button6.TabIndex = 35
        Me.Button6.Tag = "updatediagramlink"
        Me.Button6.Text = "updatediagramlink"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = Global.M3EXP.My.Resources.Resources.pdf
        Me.PictureBox17.Location = New System.Drawing.Point(155, 15)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox17.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox17.TabIndex = 31
        Me.PictureBox17.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = Global.M3EXP.My.Resources.Resources.Shortcut
        Me.PictureBox6.Location = New System.Drawing.Point(506, 15)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Padding = New System.Windows.Forms.Padding(7)
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.TabIndex = 26
        Me.PictureBox6.TabStop = False
        '
        'll4
        '
        Me.ll4.BackColor = System.Drawing.Color.Transparent
        Me.ll4.DisabledLinkColor = System.Drawing.Color.Navy
        Me.ll4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ll4.ForeColor = System.Drawing.Color.Navy
        Me.ll4.LinkColor = System.Drawing.Color.Navy
        Me.ll4.Location = New System.Drawing.Point(371, 319)
        Me.ll4.Name = "ll4"
        Me.ll4.Size = New System.Drawing.Size(316, 34)
        Me.ll4.TabIndex = 24
        Me.ll4.TabStop = True
        Me.ll4.Tag = ""
        Me.ll4.Text = "-"
        Me.ll4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmailLink
        '
        Me.EmailLink.BackColor = System.Drawing.Color.Transparent
        Me.EmailLink.DisabledLinkColor = System.Drawing.Color.Navy
        Me.EmailLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLink.ForeColor = System.Drawing.Color.Navy
        Me.EmailLink.LinkColor = System.Drawing.Color.Navy
        Me.EmailLink.Location = New System.Drawing.Point(371, 162)
        Me.EmailLink.Name = "EmailLink"
        Me.EmailLink.Size = New System.Drawing.Size(316, 34)
        Me.EmailLink.TabIndex = 22
        Me.EmailLink.TabStop = True
        Me.EmailLink.Tag = ""
        Me.EmailLink.Text = "-"
        Me.EmailLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebLink
        '
        Me.WebLink.BackColor = System.Drawing.Color.Transparent
        Me.WebLink.DisabledLinkColor = System.Drawing.Color.Navy
        Me.WebLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebLink.ForeColor = System.Drawing.Color.Navy
        Me.WebLink.LinkColor = System.Drawing.Color.Navy
        Me.WebLink.Location = New System.Drawing.Point(367, 83)
        Me.WebLink.Name = "WebLink"
        Me.WebLink.Size = New System.Drawing.Size(320, 34)
        Me.WebLink.TabIndex = 21
        Me.WebLink.TabStop = True
        Me.WebLink.Tag = ""
        Me.WebLink.Text = "-"
        Me.WebLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl6
        '
        Me.scl6.BackColor = System.Drawing.Color.Transparent
        Me.scl6.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl6.ForeColor = System.Drawing.Color.Navy
        Me.scl6.LinkColor = System.Drawing.Color.Navy
        Me.scl6.Location = New System.Drawing.Point(19, 469)
        Me.scl6.Name = "scl6"
        Me.scl6.Size = New System.Drawing.Size(301, 34)
        Me.scl6.TabIndex = 14
        Me.scl6.TabStop = True
        Me.scl6.Tag = ""
        Me.scl6.Text = "-"
        Me.scl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl5
        '
        Me.scl5.BackColor = System.Drawing.Color.Transparent
        Me.scl5.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl5.ForeColor = System.Drawing.Color.Navy
        Me.scl5.LinkColor = System.Drawing.Color.Navy
        Me.scl5.Location = New System.Drawing.Point(21, 392)
        Me.scl5.Name = "scl5"
        Me.scl5.Size = New System.Drawing.Size(299, 34)
        Me.scl5.TabIndex = 13
        Me.scl5.TabStop = True
        Me.scl5.Tag = ""
        Me.scl5.Text = "-"
        Me.scl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl4
        '
        Me.scl4.BackColor = System.Drawing.Color.Transparent
        Me.scl4.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl4.ForeColor = System.Drawing.Color.Navy
        Me.scl4.LinkColor = System.Drawing.Color.Navy
        Me.scl4.Location = New System.Drawing.Point(22, 319)
        Me.scl4.Name = "scl4"
        Me.scl4.Size = New System.Drawing.Size(301, 34)
        Me.scl4.TabIndex = 12
        Me.scl4.TabStop = True
        Me.scl4.Tag = ""
        Me.scl4.Text = "-"
        Me.scl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl3
        '
        Me.scl3.BackColor = System.Drawing.Color.Transparent
        Me.scl3.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl3.ForeColor = System.Drawing.Color.Navy
        Me.scl3.LinkColor = System.Drawing.Color.Navy
        Me.scl3.Location = New System.Drawing.Point(24, 242)
        Me.scl3.Name = "scl3"
        Me.scl3.Size = New System.Drawing.Size(299, 34)
        Me.scl3.TabIndex = 11
        Me.scl3.TabStop = True
        Me.scl3.Tag = ""
        Me.scl3.Text = "-"
        Me.scl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl2
        '
        Me.scl2.BackColor = System.Drawing.Color.Transparent
        Me.scl2.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl2.ForeColor = System.Drawing.Color.Navy
        Me.scl2.LinkColor = System.Drawing.Color.Navy
        Me.scl2.Location = New System.Drawing.Point(25, 162)
        Me.scl2.Name = "scl2"
        Me.scl2.Size = New System.Drawing.Size(298, 34)
        Me.scl2.TabIndex = 10
        Me.scl2.TabStop = True
        Me.scl2.Tag = ""
        Me.scl2.Text = "-"
        Me.scl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scl1
        '
        Me.scl1.BackColor = System.Drawing.Color.Transparent
        Me.scl1.DisabledLinkColor = System.Drawing.Color.Navy
        Me.scl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scl1.ForeColor = System.Drawing.Color.Navy
        Me.scl1.LinkColor = System.Drawing.Color.Navy
        Me.scl1.Location = New System.Drawing.Point(25, 83)
        Me.scl1.Name = "scl1"
        Me.scl1.Size = New System.Drawing.Size(298, 34)
        Me.scl1.TabIndex = 9
        Me.scl1.TabStop = True
        Me.scl1.Tag = ""
        Me.scl1.Text = "-"
        Me.scl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'll3
        '
        Me.ll3.BackColor = System.Drawing.Color.Transparent
        Me.ll3.DisabledLinkColor = System.Drawing.Color.Navy
        Me.ll3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ll3.ForeColor = System.Drawing.Color.Navy
        Me.ll3.LinkColor = System.Drawing.Color.Navy
        Me.ll3.Location = New System.Drawing.Point(371, 242)
        Me.ll3.Name = "ll3"
        Me.ll3.Size = New System.Drawing.Size(316, 34)
        Me.ll3.TabIndex = 23
        Me.ll3.TabStop = True
        Me.ll3.Tag = ""
        Me.ll3.Text = "-"
        Me.ll3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 3000
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 8000
        '
        'M3EXP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(909, 624)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.SetupFrame)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.AboutFrame)
        Me.Controls.Add(Me.MonitFrame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "M3EXP"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelmain.ResumeLayout(False)
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.frame_monitor.ResumeLayout(False)
        Me.frame_monitor.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.frame_iniezione.ResumeLayout(False)
        Me.frame_iniezione.PerformLayout()
        CType(Me.g4s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Injector4Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g3s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Injector3Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g2s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Injector2Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g1s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Injector1Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pg1s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Injector5Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g5s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g6s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g7s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g8s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EVGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5s, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frame_commutatore.ResumeLayout(False)
        Me.frame_commutatore.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.IconLed4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.IconLed3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.IconLedSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconLedRun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.IconLed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.IconLed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconLedRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SetupFrame.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.bkbutt0.ResumeLayout(False)
        Me.bkbutt0.PerformLayout()
        Me.bkbutt1.ResumeLayout(False)
        Me.bkbutt1.PerformLayout()
        Me.bkbutt2.ResumeLayout(False)
        Me.bkbutt2.PerformLayout()
        Me.bkbutt3.ResumeLayout(False)
        Me.bkbutt3.PerformLayout()
        Me.bkbutt4.ResumeLayout(False)
        Me.bkbutt4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        CType(Me.txled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rxled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonitFrame.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.AboutFrame.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.micrologobox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
