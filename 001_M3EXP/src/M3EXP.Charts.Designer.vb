Partial Class M3EXP
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentCharts()
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2, 3, 3, 1)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 32
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Chart2
        '
        Me.Chart2.AllowEdit = False
        Me.Chart2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart2.AngleX = 0
        Me.Chart2.AngleY = 0
        Me.Chart2.AutoScroll = True
        Me.Chart2.AxesStyle = SoftwareFX.ChartFX.AxesStyle.Simple
        Me.Chart2.AxisX.Gridlines = True
        Me.Chart2.AxisX.Max = 0
        Me.Chart2.AxisX.Min = 0
        Me.Chart2.AxisX.Position = SoftwareFX.ChartFX.AxisPosition.Far
        Me.Chart2.AxisX.Visible = False
        Me.Chart2.AxisY.Gridlines = True
        Me.Chart2.AxisY.Max = 100
        Me.Chart2.AxisY.Min = 0
        Me.Chart2.AxisY.MinorGridlines = True
        Me.Chart2.AxisY.MinorTickMark = SoftwareFX.ChartFX.TickMark.None
        Me.Chart2.AxisY.Visible = False
        Me.Chart2.BackColor = System.Drawing.Color.Gainsboro
        Me.Chart2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Chart2.Border = False
        Me.Chart2.BorderColor = System.Drawing.Color.Red
        Me.Chart2.BorderEffect = SoftwareFX.ChartFX.BorderEffect.None
        Me.Chart2.BottomGap = 2
        Me.Chart2.ContextMenus = False
        Me.Chart2.DataEditorObj.BackColor = System.Drawing.Color.White
        Me.Chart2.DataEditorObj.BackColorData = System.Drawing.Color.White
        Me.Chart2.DataEditorObj.BackColorDataAlternate = System.Drawing.Color.White
        Me.Chart2.DataEditorObj.BackColorHeader = System.Drawing.Color.White
        Me.Chart2.DataEditorObj.HorizontalGridColor = System.Drawing.Color.White
        Me.Chart2.Gallery = SoftwareFX.ChartFX.Gallery.Lines
        Me.Chart2.InsideColor = System.Drawing.Color.Black
        Me.Chart2.LeftGap = 2
        Me.Chart2.LegendBoxObj.Alignment = SoftwareFX.ChartFX.ToolAlignment.Near
        Me.Chart2.LegendBoxObj.BackColor = System.Drawing.Color.White
        Me.Chart2.LegendBoxObj.Docked = SoftwareFX.ChartFX.Docked.Bottom
        Me.Chart2.LegendBoxObj.TextColor = System.Drawing.Color.White
        Me.Chart2.Location = New System.Drawing.Point(7, 7)
        Me.Chart2.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart2.MarkerShape = SoftwareFX.ChartFX.MarkerShape.None
        Me.Chart2.Name = "Chart2"
        Me.Chart2.NSeries = 6
        Me.Chart2.NValues = 100
        Me.Chart2.PersonalizedName = ""
        Me.Chart2.PointLabelAlign = SoftwareFX.ChartFX.LabelAlign.Far
        Me.Chart2.RightGap = 2
        Dim SeriesAttributes1 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes1.Color = System.Drawing.Color.Red
        SeriesAttributes1.LineWidth = CType(2, Short)
        Dim SeriesAttributes2 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes2.Color = System.Drawing.Color.Lime
        SeriesAttributes2.LineWidth = CType(2, Short)
        Dim SeriesAttributes3 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes4 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes5 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes6 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes7 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Me.Chart2.Series.AddRange(New SoftwareFX.ChartFX.SeriesAttributes() {SeriesAttributes1, SeriesAttributes2, SeriesAttributes3, SeriesAttributes4, SeriesAttributes5, SeriesAttributes6, SeriesAttributes7})
        Me.Chart2.SerLegBox = True
        Me.Chart2.SerLegBoxObj.Alignment = SoftwareFX.ChartFX.ToolAlignment.Far
        Me.Chart2.SerLegBoxObj.Docked = ((SoftwareFX.ChartFX.Docked.Right Or SoftwareFX.ChartFX.Docked.Top)  _
            Or SoftwareFX.ChartFX.Docked.InsideWalls)
        Me.Chart2.SerLegBoxObj.TextColor = System.Drawing.Color.Black
        Me.Chart2.SerLegBoxObj.ToolBorder = SoftwareFX.ChartFX.ToolBorder.None
        Me.Chart2.Size = New System.Drawing.Size(469, 171)
        Me.Chart2.SmoothFlags = SoftwareFX.ChartFX.SmoothFlags.All
        Me.Chart2.TabIndex = 147
        Me.Chart2.Tag = ""
        Me.Chart2.TopGap = 2
        Me.Chart2.View3DLight = SoftwareFX.ChartFX.Shadow.Two
        Me.Chart2.Volume = CType(100, Short)
        Me.Chart2.WallWidth = 1
        '
        'frame_iniezione
        '
        Me.frame_iniezione.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.frame_iniezione.BackColor = System.Drawing.Color.Gainsboro
        Me.frame_iniezione.Controls.Add(Me.Label20)
        Me.frame_iniezione.Controls.Add(Me.FLabelPet)
        Me.frame_iniezione.Controls.Add(Me.FLabelGas)
        Me.frame_iniezione.Controls.Add(Me.Labeltgas)
        Me.frame_iniezione.Controls.Add(Me.Labeltpet)
        Me.frame_iniezione.Controls.Add(Me.Panel7)
        Me.frame_iniezione.Controls.Add(Me.g4s)
        Me.frame_iniezione.Controls.Add(Me.Injector4Led)
        Me.frame_iniezione.Controls.Add(Me.g3s)
        Me.frame_iniezione.Controls.Add(Me.Injector3Led)
        Me.frame_iniezione.Controls.Add(Me.g2s)
        Me.frame_iniezione.Controls.Add(Me.Injector2Led)
        Me.frame_iniezione.Controls.Add(Me.g1s)
        Me.frame_iniezione.Controls.Add(Me.Injector1Led)
        Me.frame_iniezione.Controls.Add(Me.pg1s)
        Me.frame_iniezione.Controls.Add(Me.Injector5Led)
        Me.frame_iniezione.Controls.Add(Me.g5s)
        Me.frame_iniezione.Controls.Add(Me.g6s)
        Me.frame_iniezione.Controls.Add(Me.g7s)
        Me.frame_iniezione.Controls.Add(Me.g8s)
        Me.frame_iniezione.Controls.Add(Me.EMULAB)
        Me.frame_iniezione.Controls.Add(Me.emups)
        Me.frame_iniezione.Controls.Add(Me.EVGS)
        Me.frame_iniezione.Controls.Add(Me.p8s)
        Me.frame_iniezione.Controls.Add(Me.p7s)
        Me.frame_iniezione.Controls.Add(Me.p6s)
        Me.frame_iniezione.Controls.Add(Me.p5s)
        Me.frame_iniezione.Controls.Add(Me.EVGSC)
        Me.frame_iniezione.Controls.Add(Me.c4)
        Me.frame_iniezione.Controls.Add(Me.c3)
        Me.frame_iniezione.Controls.Add(Me.c2)
        Me.frame_iniezione.Controls.Add(Me.c1)
        Me.frame_iniezione.Controls.Add(Me.Label15)
        Me.frame_iniezione.Controls.Add(Me.p1sc)
        Me.frame_iniezione.Controls.Add(Me.Label2)
        Me.frame_iniezione.Controls.Add(Me.Chart1)
        Me.frame_iniezione.Location = New System.Drawing.Point(4, 434)
        Me.frame_iniezione.Margin = New System.Windows.Forms.Padding(1, 2, 1, 0)
        Me.frame_iniezione.Name = "frame_iniezione"
        Me.frame_iniezione.Size = New System.Drawing.Size(483, 157)
        Me.frame_iniezione.TabIndex = 12
        Me.frame_iniezione.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("LcdD", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(381, 115)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 24)
        Me.Label20.TabIndex = 184
        Me.Label20.Text = "-"
        '
        'FLabelPet
        '
        Me.FLabelPet.BackColor = System.Drawing.Color.Black
        Me.FLabelPet.Font = New System.Drawing.Font("BankGothic Lt BT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLabelPet.ForeColor = System.Drawing.Color.Red
        Me.FLabelPet.Location = New System.Drawing.Point(17, 111)
        Me.FLabelPet.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.FLabelPet.Name = "FLabelPet"
        Me.FLabelPet.Size = New System.Drawing.Size(71, 14)
        Me.FLabelPet.TabIndex = 183
        Me.FLabelPet.Tag = "Petrol"
        Me.FLabelPet.Text = "-"
        Me.FLabelPet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FLabelGas
        '
        Me.FLabelGas.BackColor = System.Drawing.Color.Black
        Me.FLabelGas.Font = New System.Drawing.Font("BankGothic Lt BT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLabelGas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FLabelGas.Location = New System.Drawing.Point(17, 129)
        Me.FLabelGas.Margin = New System.Windows.Forms.Padding(1, 1, 1, 3)
        Me.FLabelGas.Name = "FLabelGas"
        Me.FLabelGas.Size = New System.Drawing.Size(71, 14)
        Me.FLabelGas.TabIndex = 182
        Me.FLabelGas.Tag = "Gas"
        Me.FLabelGas.Text = "-"
        Me.FLabelGas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labeltgas
        '
        Me.Labeltgas.BackColor = System.Drawing.Color.Black
        Me.Labeltgas.Font = New System.Drawing.Font("LcdD", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltgas.ForeColor = System.Drawing.Color.Lime
        Me.Labeltgas.Location = New System.Drawing.Point(20, 75)
        Me.Labeltgas.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Labeltgas.Name = "Labeltgas"
        Me.Labeltgas.Size = New System.Drawing.Size(65, 24)
        Me.Labeltgas.TabIndex = 180
        Me.Labeltgas.Text = "-"
        '
        'Labeltpet
        '
        Me.Labeltpet.BackColor = System.Drawing.Color.Black
        Me.Labeltpet.Font = New System.Drawing.Font("LcdD", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltpet.ForeColor = System.Drawing.Color.Red
        Me.Labeltpet.Location = New System.Drawing.Point(20, 37)
        Me.Labeltpet.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Labeltpet.Name = "Labeltpet"
        Me.Labeltpet.Size = New System.Drawing.Size(65, 24)
        Me.Labeltpet.TabIndex = 149
        Me.Labeltpet.Text = "-"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(17, 20)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(449, 127)
        Me.Panel7.TabIndex = 181
        '
        'g4s
        '
        Me.g4s.BackColor = System.Drawing.Color.Black
        Me.g4s.Image = My.Resources.Resources.led_piccolo_grigio
        Me.g4s.Location = New System.Drawing.Point(227, 126)
        Me.g4s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g4s.Name = "g4s"
        Me.g4s.Size = New System.Drawing.Size(14, 13)
        Me.g4s.TabIndex = 162
        Me.g4s.TabStop = False
        Me.g4s.Visible = False
        '
        'Injector4Led
        '
        Me.Injector4Led.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Injector4Led.BackColor = System.Drawing.Color.Black
        Me.Injector4Led.Image = My.Resources.Resources.led_piccolo_grigio
        Me.Injector4Led.Location = New System.Drawing.Point(227, 114)
        Me.Injector4Led.Margin = New System.Windows.Forms.Padding(0)
        Me.Injector4Led.Name = "Injector4Led"
        Me.Injector4Led.Size = New System.Drawing.Size(28, 23)
        Me.Injector4Led.TabIndex = 169
        Me.Injector4Led.TabStop = False
        '
        'g3s
        '
        Me.g3s.BackColor = System.Drawing.Color.Black
        Me.g3s.Image = My.Resources.Resources.led_piccolo_grigio
        Me.g3s.Location = New System.Drawing.Point(213, 126)
        Me.g3s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g3s.Name = "g3s"
        Me.g3s.Size = New System.Drawing.Size(14, 13)
        Me.g3s.TabIndex = 161
        Me.g3s.TabStop = False
        Me.g3s.Visible = False
        '
        'Injector3Led
        '
        Me.Injector3Led.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Injector3Led.BackColor = System.Drawing.Color.Black
        Me.Injector3Led.Image = My.Resources.Resources.led_piccolo_grigio
        Me.Injector3Led.Location = New System.Drawing.Point(213, 114)
        Me.Injector3Led.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Injector3Led.Name = "Injector3Led"
        Me.Injector3Led.Size = New System.Drawing.Size(14, 17)
        Me.Injector3Led.TabIndex = 168
        Me.Injector3Led.TabStop = False
        '
        'g2s
        '
        Me.g2s.BackColor = System.Drawing.Color.Black
        Me.g2s.Image = My.Resources.Resources.led_piccolo_grigio
        Me.g2s.Location = New System.Drawing.Point(198, 126)
        Me.g2s.Margin = New System.Windows.Forms.Padding(0, 1, 2, 3)
        Me.g2s.Name = "g2s"
        Me.g2s.Size = New System.Drawing.Size(14, 13)
        Me.g2s.TabIndex = 159
        Me.g2s.TabStop = False
        Me.g2s.Visible = False
        '
        'Injector2Led
        '
        Me.Injector2Led.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Injector2Led.BackColor = System.Drawing.Color.Black
        Me.Injector2Led.Image = My.Resources.Resources.led_piccolo_grigio
        Me.Injector2Led.Location = New System.Drawing.Point(198, 114)
        Me.Injector2Led.Margin = New System.Windows.Forms.Padding(0)
        Me.Injector2Led.Name = "Injector2Led"
        Me.Injector2Led.Size = New System.Drawing.Size(15, 17)
        Me.Injector2Led.TabIndex = 167
        Me.Injector2Led.TabStop = False
        '
        'g1s
        '
        Me.g1s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g1s.BackColor = System.Drawing.Color.Black
        Me.g1s.Image = My.Resources.Resources.led_piccolo_grigio
        Me.g1s.Location = New System.Drawing.Point(184, 126)
        Me.g1s.Margin = New System.Windows.Forms.Padding(3, 1, 1, 3)
        Me.g1s.Name = "g1s"
        Me.g1s.Size = New System.Drawing.Size(15, 13)
        Me.g1s.TabIndex = 158
        Me.g1s.TabStop = False
        Me.g1s.Visible = False
        '
        'Injector1Led
        '
        Me.Injector1Led.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Injector1Led.BackColor = System.Drawing.Color.Black
        Me.Injector1Led.Image = My.Resources.Resources.led_piccolo_grigio
        Me.Injector1Led.Location = New System.Drawing.Point(184, 114)
        Me.Injector1Led.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Injector1Led.Name = "Injector1Led"
        Me.Injector1Led.Size = New System.Drawing.Size(15, 17)
        Me.Injector1Led.TabIndex = 160
        Me.Injector1Led.TabStop = False
        '
        'pg1s
        '
        Me.pg1s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pg1s.BackColor = System.Drawing.Color.Black
        Me.pg1s.Image = My.Resources.Resources.led_piccolo_grigio
        Me.pg1s.Location = New System.Drawing.Point(149, 126)
        Me.pg1s.Margin = New System.Windows.Forms.Padding(3, 0, 1, 3)
        Me.pg1s.Name = "pg1s"
        Me.pg1s.Size = New System.Drawing.Size(15, 14)
        Me.pg1s.TabIndex = 175
        Me.pg1s.TabStop = False
        '
        'Injector5Led
        '
        Me.Injector5Led.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Injector5Led.BackColor = System.Drawing.Color.Black
        Me.Injector5Led.Image = My.Resources.Resources.led_piccolo_grigio
        Me.Injector5Led.Location = New System.Drawing.Point(149, 114)
        Me.Injector5Led.Margin = New System.Windows.Forms.Padding(3, 0, 1, 1)
        Me.Injector5Led.Name = "Injector5Led"
        Me.Injector5Led.Size = New System.Drawing.Size(16, 17)
        Me.Injector5Led.TabIndex = 174
        Me.Injector5Led.TabStop = False
        '
        'g5s
        '
        Me.g5s.BackColor = System.Drawing.Color.Black
        Me.g5s.Location = New System.Drawing.Point(241, 126)
        Me.g5s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g5s.Name = "g5s"
        Me.g5s.Size = New System.Drawing.Size(14, 13)
        Me.g5s.TabIndex = 163
        Me.g5s.TabStop = False
        '
        'g6s
        '
        Me.g6s.BackColor = System.Drawing.Color.Black
        Me.g6s.Location = New System.Drawing.Point(255, 126)
        Me.g6s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g6s.Name = "g6s"
        Me.g6s.Size = New System.Drawing.Size(14, 13)
        Me.g6s.TabIndex = 164
        Me.g6s.TabStop = False
        '
        'g7s
        '
        Me.g7s.BackColor = System.Drawing.Color.Black
        Me.g7s.Location = New System.Drawing.Point(269, 126)
        Me.g7s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g7s.Name = "g7s"
        Me.g7s.Size = New System.Drawing.Size(14, 13)
        Me.g7s.TabIndex = 165
        Me.g7s.TabStop = False
        '
        'g8s
        '
        Me.g8s.BackColor = System.Drawing.Color.Black
        Me.g8s.Location = New System.Drawing.Point(283, 126)
        Me.g8s.Margin = New System.Windows.Forms.Padding(1, 1, 2, 3)
        Me.g8s.Name = "g8s"
        Me.g8s.Size = New System.Drawing.Size(14, 13)
        Me.g8s.TabIndex = 166
        Me.g8s.TabStop = False
        '
        'EMULAB
        '
        Me.EMULAB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EMULAB.AutoSize = True
        Me.EMULAB.BackColor = System.Drawing.Color.Black
        Me.EMULAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMULAB.ForeColor = System.Drawing.Color.White
        Me.EMULAB.Location = New System.Drawing.Point(113, 98)
        Me.EMULAB.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.EMULAB.Name = "EMULAB"
        Me.EMULAB.Size = New System.Drawing.Size(34, 13)
        Me.EMULAB.TabIndex = 178
        Me.EMULAB.Text = "EMU"
        '
        'emups
        '
        Me.emups.BackColor = System.Drawing.Color.Black
        Me.emups.Image = My.Resources.Resources.led_piccolo_grigio
        Me.emups.Location = New System.Drawing.Point(121, 114)
        Me.emups.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.emups.Name = "emups"
        Me.emups.Size = New System.Drawing.Size(14, 13)
        Me.emups.TabIndex = 177
        Me.emups.TabStop = False
        '
        'EVGS
        '
        Me.EVGS.BackColor = System.Drawing.Color.Black
        Me.EVGS.Image = My.Resources.Resources.led_piccolo_grigio
        Me.EVGS.Location = New System.Drawing.Point(305, 126)
        Me.EVGS.Margin = New System.Windows.Forms.Padding(3, 0, 1, 3)
        Me.EVGS.Name = "EVGS"
        Me.EVGS.Size = New System.Drawing.Size(14, 13)
        Me.EVGS.TabIndex = 176
        Me.EVGS.TabStop = False
        '
        'p8s
        '
        Me.p8s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p8s.BackColor = System.Drawing.Color.Black
        Me.p8s.Location = New System.Drawing.Point(283, 114)
        Me.p8s.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.p8s.Name = "p8s"
        Me.p8s.Size = New System.Drawing.Size(17, 23)
        Me.p8s.TabIndex = 173
        Me.p8s.TabStop = False
        '
        'p7s
        '
        Me.p7s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p7s.BackColor = System.Drawing.Color.Black
        Me.p7s.Location = New System.Drawing.Point(269, 114)
        Me.p7s.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.p7s.Name = "p7s"
        Me.p7s.Size = New System.Drawing.Size(28, 23)
        Me.p7s.TabIndex = 172
        Me.p7s.TabStop = False
        '
        'p6s
        '
        Me.p6s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p6s.BackColor = System.Drawing.Color.Black
        Me.p6s.Location = New System.Drawing.Point(255, 114)
        Me.p6s.Margin = New System.Windows.Forms.Padding(0)
        Me.p6s.Name = "p6s"
        Me.p6s.Size = New System.Drawing.Size(28, 23)
        Me.p6s.TabIndex = 171
        Me.p6s.TabStop = False
        '
        'p5s
        '
        Me.p5s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p5s.BackColor = System.Drawing.Color.Black
        Me.p5s.Location = New System.Drawing.Point(241, 114)
        Me.p5s.Margin = New System.Windows.Forms.Padding(0)
        Me.p5s.Name = "p5s"
        Me.p5s.Size = New System.Drawing.Size(28, 23)
        Me.p5s.TabIndex = 170
        Me.p5s.TabStop = False
        '
        'EVGSC
        '
        Me.EVGSC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EVGSC.AutoSize = True
        Me.EVGSC.BackColor = System.Drawing.Color.Black
        Me.EVGSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVGSC.ForeColor = System.Drawing.Color.White
        Me.EVGSC.Location = New System.Drawing.Point(299, 98)
        Me.EVGSC.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.EVGSC.Name = "EVGSC"
        Me.EVGSC.Size = New System.Drawing.Size(23, 13)
        Me.EVGSC.TabIndex = 157
        Me.EVGSC.Text = "EV"
        '
        'c4
        '
        Me.c4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4.AutoSize = True
        Me.c4.BackColor = System.Drawing.Color.Black
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.ForeColor = System.Drawing.Color.White
        Me.c4.Location = New System.Drawing.Point(227, 98)
        Me.c4.Margin = New System.Windows.Forms.Padding(1, 3, 2, 1)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(14, 13)
        Me.c4.TabIndex = 155
        Me.c4.Text = "4"
        '
        'c3
        '
        Me.c3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c3.AutoSize = True
        Me.c3.BackColor = System.Drawing.Color.Black
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.ForeColor = System.Drawing.Color.White
        Me.c3.Location = New System.Drawing.Point(213, 98)
        Me.c3.Margin = New System.Windows.Forms.Padding(1)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(14, 13)
        Me.c3.TabIndex = 154
        Me.c3.Text = "3"
        '
        'c2
        '
        Me.c2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c2.AutoSize = True
        Me.c2.BackColor = System.Drawing.Color.Black
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2.ForeColor = System.Drawing.Color.White
        Me.c2.Location = New System.Drawing.Point(199, 98)
        Me.c2.Margin = New System.Windows.Forms.Padding(1, 1, 2, 1)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(14, 13)
        Me.c2.TabIndex = 153
        Me.c2.Text = "2"
        '
        'c1
        '
        Me.c1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c1.AutoSize = True
        Me.c1.BackColor = System.Drawing.Color.Black
        Me.c1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.ForeColor = System.Drawing.Color.White
        Me.c1.Location = New System.Drawing.Point(185, 98)
        Me.c1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 1)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(14, 13)
        Me.c1.TabIndex = 151
        Me.c1.Text = "1"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(391, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 13)
        Me.Label15.TabIndex = 152
        '
        'p1sc
        '
        Me.p1sc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p1sc.BackColor = System.Drawing.Color.Black
        Me.p1sc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1sc.ForeColor = System.Drawing.Color.White
        Me.p1sc.Location = New System.Drawing.Point(145, 98)
        Me.p1sc.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.p1sc.Name = "p1sc"
        Me.p1sc.Size = New System.Drawing.Size(35, 13)
        Me.p1sc.TabIndex = 156
        Me.p1sc.Text = " +"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(10, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 24)
        Me.Label2.TabIndex = 150
        '
        'Chart1
        '
        Me.Chart1.AllowEdit = False
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.AngleX = 0
        Me.Chart1.AngleY = 0
        Me.Chart1.AutoScroll = True
        Me.Chart1.AxesStyle = SoftwareFX.ChartFX.AxesStyle.Simple
        Me.Chart1.AxisX.Gridlines = True
        Me.Chart1.AxisX.Max = 0
        Me.Chart1.AxisX.Min = 0
        Me.Chart1.AxisX.Position = SoftwareFX.ChartFX.AxisPosition.Far
        Me.Chart1.AxisX.Visible = False
        Me.Chart1.AxisY.Gridlines = True
        Me.Chart1.AxisY.Max = 10
        Me.Chart1.AxisY.Min = 0
        Me.Chart1.AxisY.MinorGridlines = True
        Me.Chart1.AxisY.MinorTickMark = SoftwareFX.ChartFX.TickMark.None
        Me.Chart1.AxisY.Visible = False
        Me.Chart1.BackColor = System.Drawing.Color.Gainsboro
        Me.Chart1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Chart1.Border = False
        Me.Chart1.BorderColor = System.Drawing.Color.Red
        Me.Chart1.BorderEffect = SoftwareFX.ChartFX.BorderEffect.None
        Me.Chart1.BottomGap = 2
        Me.Chart1.ContextMenus = False
        Me.Chart1.DataEditorObj.BackColor = System.Drawing.Color.White
        Me.Chart1.DataEditorObj.BackColorData = System.Drawing.Color.White
        Me.Chart1.DataEditorObj.BackColorDataAlternate = System.Drawing.Color.White
        Me.Chart1.DataEditorObj.BackColorHeader = System.Drawing.Color.White
        Me.Chart1.DataEditorObj.HorizontalGridColor = System.Drawing.Color.White
        Me.Chart1.Gallery = SoftwareFX.ChartFX.Gallery.Lines
        Me.Chart1.InsideColor = System.Drawing.Color.Black
        Me.Chart1.LeftGap = 2
        Me.Chart1.LegendBoxObj.Alignment = SoftwareFX.ChartFX.ToolAlignment.Near
        Me.Chart1.LegendBoxObj.BackColor = System.Drawing.Color.White
        Me.Chart1.LegendBoxObj.Docked = SoftwareFX.ChartFX.Docked.Bottom
        Me.Chart1.LegendBoxObj.TextColor = System.Drawing.Color.White
        Me.Chart1.Location = New System.Drawing.Point(7, 10)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart1.MarkerShape = SoftwareFX.ChartFX.MarkerShape.None
        Me.Chart1.Name = "Chart1"
        Me.Chart1.NValues = 200
        Me.Chart1.PersonalizedName = ""
        Me.Chart1.PointLabelAlign = SoftwareFX.ChartFX.LabelAlign.Far
        Me.Chart1.RightGap = 2
        Dim SeriesAttributes8 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes8.Color = System.Drawing.Color.Red
        SeriesAttributes8.LineWidth = CType(2, Short)
        Dim SeriesAttributes9 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes9.Color = System.Drawing.Color.Lime
        SeriesAttributes9.LineWidth = CType(2, Short)
        Me.Chart1.Series.AddRange(New SoftwareFX.ChartFX.SeriesAttributes() {SeriesAttributes8, SeriesAttributes9})
        Me.Chart1.SerLegBoxObj.AutoSize = False
        Me.Chart1.SerLegBoxObj.Docked = SoftwareFX.ChartFX.Docked.Bottom
        Me.Chart1.SerLegBoxObj.Height = 0
        Me.Chart1.SerLegBoxObj.TextColor = System.Drawing.Color.White
        Me.Chart1.SerLegBoxObj.Width = 0
        Me.Chart1.ShowTips = False
        Me.Chart1.Size = New System.Drawing.Size(469, 145)
        Me.Chart1.TabIndex = 179
        Me.Chart1.Tag = "injmonitor"
        Me.Chart1.TopGap = 2
        Me.Chart1.View3DLight = SoftwareFX.ChartFX.Shadow.Two
        Me.Chart1.Volume = CType(100, Short)
        Me.Chart1.WallWidth = 1
        '
        'frame_commutatore
        '
        Me.frame_commutatore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frame_commutatore.BackColor = System.Drawing.Color.Gainsboro
        Me.frame_commutatore.Controls.Add(Me.Panel4)
        Me.frame_commutatore.Controls.Add(Me.Panel3)
        Me.frame_commutatore.Controls.Add(Me.Panel5)
        Me.frame_commutatore.Controls.Add(Me.Panel2)
        Me.frame_commutatore.Controls.Add(Me.Button3)
        Me.frame_commutatore.Controls.Add(Me.Panel1)
        Me.frame_commutatore.Controls.Add(Me.Label9)
        Me.frame_commutatore.Controls.Add(Me.Label16)
        Me.frame_commutatore.Controls.Add(Me.STATOLAB)
        Me.frame_commutatore.Font = New System.Drawing.Font("BankGothic Lt BT", 8.0!)
        Me.frame_commutatore.Location = New System.Drawing.Point(489, 423)
        Me.frame_commutatore.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.frame_commutatore.Name = "frame_commutatore"
        Me.frame_commutatore.Size = New System.Drawing.Size(215, 169)
        Me.frame_commutatore.TabIndex = 141
        Me.frame_commutatore.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.IconLed4)
        Me.Panel4.Location = New System.Drawing.Point(138, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 27)
        Me.Panel4.TabIndex = 27
        '
        'IconLed4
        '
        Me.IconLed4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLed4.Image = My.Resources.Resources.quadrato_grande_verde
        Me.IconLed4.Location = New System.Drawing.Point(-11, -11)
        Me.IconLed4.Name = "IconLed4"
        Me.IconLed4.Size = New System.Drawing.Size(46, 40)
        Me.IconLed4.TabIndex = 18
        Me.IconLed4.TabStop = False
        Me.IconLed4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.IconLed3)
        Me.Panel3.Location = New System.Drawing.Point(109, 67)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 27)
        Me.Panel3.TabIndex = 28
        '
        'IconLed3
        '
        Me.IconLed3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLed3.Image = My.Resources.Resources.quadrato_grande_verde
        Me.IconLed3.Location = New System.Drawing.Point(-12, -11)
        Me.IconLed3.Margin = New System.Windows.Forms.Padding(2, 3, 3, 3)
        Me.IconLed3.Name = "IconLed3"
        Me.IconLed3.Size = New System.Drawing.Size(46, 40)
        Me.IconLed3.TabIndex = 17
        Me.IconLed3.TabStop = False
        Me.IconLed3.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.IconLedSync)
        Me.Panel5.Controls.Add(Me.IconLedRun)
        Me.Panel5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Panel5.Location = New System.Drawing.Point(53, 123)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 28)
        Me.Panel5.TabIndex = 24
        '
        'IconLedSync
        '
        Me.IconLedSync.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLedSync.Image = My.Resources.Resources.quadrato_grande_verde
        Me.IconLedSync.Location = New System.Drawing.Point(-12, -10)
        Me.IconLedSync.Name = "IconLedSync"
        Me.IconLedSync.Size = New System.Drawing.Size(46, 40)
        Me.IconLedSync.TabIndex = 17
        Me.IconLedSync.TabStop = False
        Me.IconLedSync.Visible = False
        '
        'IconLedRun
        '
        Me.IconLedRun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLedRun.Image = My.Resources.Resources.quadrato_grande_rosso
        Me.IconLedRun.Location = New System.Drawing.Point(-12, -10)
        Me.IconLedRun.Name = "IconLedRun"
        Me.IconLedRun.Size = New System.Drawing.Size(46, 40)
        Me.IconLedRun.TabIndex = 16
        Me.IconLedRun.TabStop = False
        Me.IconLedRun.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.IconLed2)
        Me.Panel2.Location = New System.Drawing.Point(80, 67)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(22, 27)
        Me.Panel2.TabIndex = 26
        '
        'IconLed2
        '
        Me.IconLed2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLed2.Image = My.Resources.Resources.quadrato_grande_verde
        Me.IconLed2.Location = New System.Drawing.Point(-12, -11)
        Me.IconLed2.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.IconLed2.Name = "IconLed2"
        Me.IconLed2.Size = New System.Drawing.Size(46, 40)
        Me.IconLed2.TabIndex = 16
        Me.IconLed2.TabStop = False
        Me.IconLed2.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(111, 123)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 28)
        Me.Button3.TabIndex = 25
        Me.Button3.Tag = "SwitchButton"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.IconLed1)
        Me.Panel1.Controls.Add(Me.IconLedRed)
        Me.Panel1.Location = New System.Drawing.Point(51, 67)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(22, 27)
        Me.Panel1.TabIndex = 23
        '
        'IconLed1
        '
        Me.IconLed1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLed1.Image = My.Resources.Resources.quadrato_grande_verde
        Me.IconLed1.Location = New System.Drawing.Point(-11, -11)
        Me.IconLed1.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.IconLed1.Name = "IconLed1"
        Me.IconLed1.Size = New System.Drawing.Size(45, 40)
        Me.IconLed1.TabIndex = 15
        Me.IconLed1.TabStop = False
        Me.IconLed1.Visible = False
        '
        'IconLedRed
        '
        Me.IconLedRed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconLedRed.Image = My.Resources.Resources.quadrato_grande_rosso
        Me.IconLedRed.Location = New System.Drawing.Point(-12, -10)
        Me.IconLedRed.Name = "IconLedRed"
        Me.IconLedRed.Size = New System.Drawing.Size(46, 40)
        Me.IconLedRed.TabIndex = 17
        Me.IconLedRed.TabStop = False
        Me.IconLedRed.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(5, 11)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 12)
        Me.Label9.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(7, 8)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 12)
        Me.Label16.TabIndex = 21
        '
        'STATOLAB
        '
        Me.STATOLAB.BackColor = System.Drawing.Color.LightGray
        Me.STATOLAB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.STATOLAB.Font = New System.Drawing.Font("BankGothic Lt BT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STATOLAB.Location = New System.Drawing.Point(4, 12)
        Me.STATOLAB.Name = "STATOLAB"
        Me.STATOLAB.Size = New System.Drawing.Size(207, 40)
        Me.STATOLAB.TabIndex = 14
        Me.STATOLAB.Text = "-"
        '
        'SetupFrame
        '
        Me.SetupFrame.BackColor = System.Drawing.Color.Gainsboro
        Me.SetupFrame.Controls.Add(Me.GroupBox5)
        Me.SetupFrame.Controls.Add(Me.GroupBox17)
        Me.SetupFrame.Controls.Add(Me.GroupBox15)
        Me.SetupFrame.Controls.Add(Me.GroupBox14)
        Me.SetupFrame.Controls.Add(Me.GroupBox13)
        Me.SetupFrame.Controls.Add(Me.GroupBox12)
        Me.SetupFrame.Controls.Add(Me.GroupBox11)
        Me.SetupFrame.Controls.Add(Me.GroupBox8)
        Me.SetupFrame.Controls.Add(Me.GroupBox7)
        Me.SetupFrame.Location = New System.Drawing.Point(197, 3)
        Me.SetupFrame.Name = "SetupFrame"
        Me.SetupFrame.Size = New System.Drawing.Size(707, 595)
        Me.SetupFrame.TabIndex = 142
        Me.SetupFrame.TabStop = False
        Me.SetupFrame.Tag = "Setup"
        Me.SetupFrame.Text = "GroupBox5"
        Me.SetupFrame.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(456, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(239, 150)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "Ver"
        Me.GroupBox5.Text = "GroupBox5"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(2, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(235, 71)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "-"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button2)
        Me.GroupBox17.Controls.Add(Me.WriteButton)
        Me.GroupBox17.Controls.Add(Me.Button4)
        Me.GroupBox17.Controls.Add(Me.ReadButton)
        Me.GroupBox17.Location = New System.Drawing.Point(9, 518)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(441, 65)
        Me.GroupBox17.TabIndex = 8
        Me.GroupBox17.TabStop = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.RestartHS
        Me.Button2.Location = New System.Drawing.Point(226, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 45)
        Me.Button2.TabIndex = 4
        Me.Button2.Tag = "DefPar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'WriteButton
        '
        Me.WriteButton.Image = My.Resources.Resources.Writeecu
        Me.WriteButton.Location = New System.Drawing.Point(309, 14)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(122, 45)
    End Sub


End Class
