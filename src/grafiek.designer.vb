Partial Class grafiek
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(grafiek))
        Me.Zg1 = New ZedGraph.ZedGraphControl()
        Me.hsb_druk_1 = New System.Windows.Forms.TabControl()
        Me.Tbp_lines_10_20 = New System.Windows.Forms.TabPage()
        Me.lbl_tab = New System.Windows.Forms.Label()
        Me.Lbl_status = New System.Windows.Forms.Label()
        Me.line_10 = New System.Windows.Forms.RadioButton()
        Me.line_20 = New System.Windows.Forms.RadioButton()
        Me.tbp_thicness = New System.Windows.Forms.TabPage()
        Me.Rbtn_lw_4 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_lw_1 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_lw_2 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_lw_3 = New System.Windows.Forms.RadioButton()
        Me.Tbp_lines = New System.Windows.Forms.TabPage()
        Me.chk_Enthalpie = New System.Windows.Forms.CheckBox()
        Me.Chk_dampdruk = New System.Windows.Forms.CheckBox()
        Me.Chk_Soortelijke_massa = New System.Windows.Forms.CheckBox()
        Me.chk_wet_bulb = New System.Windows.Forms.CheckBox()
        Me.Tbp_air_pressure = New System.Windows.Forms.TabPage()
        Me.hsb_druk = New System.Windows.Forms.HScrollBar()
        Me.Lbl_air_pressure = New System.Windows.Forms.Label()
        Me.Tbp_Temp_Range = New System.Windows.Forms.TabPage()
        Me.Cmb_temp_range = New System.Windows.Forms.ComboBox()
        Me.Tbp_raster = New System.Windows.Forms.TabPage()
        Me.Chkb_X_minor = New System.Windows.Forms.CheckBox()
        Me.Chkb_Y_Major = New System.Windows.Forms.CheckBox()
        Me.Chkb_X_Major = New System.Windows.Forms.CheckBox()
        Me.Chkb_Y_minor = New System.Windows.Forms.CheckBox()
        Me.Tbp_clear = New System.Windows.Forms.TabPage()
        Me.btn_verwijder_lijnen = New System.Windows.Forms.Button()
        Me.Timer_zg1 = New System.Windows.Forms.Timer(Me.components)
        Me.timer_load = New System.Windows.Forms.Timer(Me.components)
        Me.Website_link = New System.Windows.Forms.LinkLabel()
        Me.hsb_druk_1.SuspendLayout()
        Me.Tbp_lines_10_20.SuspendLayout()
        Me.tbp_thicness.SuspendLayout()
        Me.Tbp_lines.SuspendLayout()
        Me.Tbp_air_pressure.SuspendLayout()
        Me.Tbp_Temp_Range.SuspendLayout()
        Me.Tbp_raster.SuspendLayout()
        Me.Tbp_clear.SuspendLayout()
        Me.SuspendLayout()
        '
        'Zg1
        '
        Me.Zg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Zg1.Location = New System.Drawing.Point(0, 0)
        Me.Zg1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Zg1.Name = "Zg1"
        Me.Zg1.ScrollGrace = 0.0R
        Me.Zg1.ScrollMaxX = 0.0R
        Me.Zg1.ScrollMaxY = 0.0R
        Me.Zg1.ScrollMaxY2 = 0.0R
        Me.Zg1.ScrollMinX = 0.0R
        Me.Zg1.ScrollMinY = 0.0R
        Me.Zg1.ScrollMinY2 = 0.0R
        Me.Zg1.Size = New System.Drawing.Size(1248, 260)
        Me.Zg1.TabIndex = 0
        '
        'hsb_druk_1
        '
        Me.hsb_druk_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_lines_10_20)
        Me.hsb_druk_1.Controls.Add(Me.tbp_thicness)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_lines)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_air_pressure)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_Temp_Range)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_raster)
        Me.hsb_druk_1.Controls.Add(Me.Tbp_clear)
        Me.hsb_druk_1.HotTrack = True
        Me.hsb_druk_1.ItemSize = New System.Drawing.Size(42, 12)
        Me.hsb_druk_1.Location = New System.Drawing.Point(400, 209)
        Me.hsb_druk_1.Margin = New System.Windows.Forms.Padding(0)
        Me.hsb_druk_1.Name = "hsb_druk_1"
        Me.hsb_druk_1.SelectedIndex = 0
        Me.hsb_druk_1.Size = New System.Drawing.Size(650, 41)
        Me.hsb_druk_1.TabIndex = 58
        '
        'Tbp_lines_10_20
        '
        Me.Tbp_lines_10_20.Controls.Add(Me.lbl_tab)
        Me.Tbp_lines_10_20.Controls.Add(Me.Lbl_status)
        Me.Tbp_lines_10_20.Controls.Add(Me.line_10)
        Me.Tbp_lines_10_20.Controls.Add(Me.line_20)
        Me.Tbp_lines_10_20.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_lines_10_20.Margin = New System.Windows.Forms.Padding(0)
        Me.Tbp_lines_10_20.Name = "Tbp_lines_10_20"
        Me.Tbp_lines_10_20.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_lines_10_20.TabIndex = 0
        Me.Tbp_lines_10_20.Text = "Lines"
        Me.Tbp_lines_10_20.UseVisualStyleBackColor = True
        '
        'lbl_tab
        '
        Me.lbl_tab.AutoSize = True
        Me.lbl_tab.Location = New System.Drawing.Point(223, 2)
        Me.lbl_tab.Name = "lbl_tab"
        Me.lbl_tab.Size = New System.Drawing.Size(200, 17)
        Me.lbl_tab.TabIndex = 48
        Me.lbl_tab.Text = "<Move Here The Tab Control>"
        '
        'Lbl_status
        '
        Me.Lbl_status.AutoSize = True
        Me.Lbl_status.Location = New System.Drawing.Point(442, 4)
        Me.Lbl_status.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_status.Name = "Lbl_status"
        Me.Lbl_status.Size = New System.Drawing.Size(46, 17)
        Me.Lbl_status.TabIndex = 47
        Me.Lbl_status.Text = "status"
        '
        'line_10
        '
        Me.line_10.Location = New System.Drawing.Point(0, -3)
        Me.line_10.Margin = New System.Windows.Forms.Padding(0)
        Me.line_10.Name = "line_10"
        Me.line_10.Size = New System.Drawing.Size(87, 24)
        Me.line_10.TabIndex = 44
        Me.line_10.Text = "10 Lines"
        Me.line_10.UseVisualStyleBackColor = True
        '
        'line_20
        '
        Me.line_20.Checked = True
        Me.line_20.Location = New System.Drawing.Point(133, -3)
        Me.line_20.Margin = New System.Windows.Forms.Padding(0)
        Me.line_20.Name = "line_20"
        Me.line_20.Size = New System.Drawing.Size(87, 24)
        Me.line_20.TabIndex = 46
        Me.line_20.TabStop = True
        Me.line_20.Text = "20 Lines"
        Me.line_20.UseVisualStyleBackColor = True
        '
        'tbp_thicness
        '
        Me.tbp_thicness.Controls.Add(Me.Rbtn_lw_4)
        Me.tbp_thicness.Controls.Add(Me.Rbtn_lw_1)
        Me.tbp_thicness.Controls.Add(Me.Rbtn_lw_2)
        Me.tbp_thicness.Controls.Add(Me.Rbtn_lw_3)
        Me.tbp_thicness.Location = New System.Drawing.Point(4, 16)
        Me.tbp_thicness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbp_thicness.Name = "tbp_thicness"
        Me.tbp_thicness.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbp_thicness.Size = New System.Drawing.Size(642, 21)
        Me.tbp_thicness.TabIndex = 1
        Me.tbp_thicness.Text = "Thicness"
        Me.tbp_thicness.UseVisualStyleBackColor = True
        '
        'Rbtn_lw_4
        '
        Me.Rbtn_lw_4.AutoSize = True
        Me.Rbtn_lw_4.Location = New System.Drawing.Point(450, -3)
        Me.Rbtn_lw_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Rbtn_lw_4.Name = "Rbtn_lw_4"
        Me.Rbtn_lw_4.Size = New System.Drawing.Size(116, 21)
        Me.Rbtn_lw_4.TabIndex = 54
        Me.Rbtn_lw_4.Text = "Line Width= 4"
        Me.Rbtn_lw_4.UseVisualStyleBackColor = True
        '
        'Rbtn_lw_1
        '
        Me.Rbtn_lw_1.AutoSize = True
        Me.Rbtn_lw_1.Location = New System.Drawing.Point(0, -3)
        Me.Rbtn_lw_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Rbtn_lw_1.Name = "Rbtn_lw_1"
        Me.Rbtn_lw_1.Size = New System.Drawing.Size(116, 21)
        Me.Rbtn_lw_1.TabIndex = 51
        Me.Rbtn_lw_1.Text = "Line Width= 1"
        Me.Rbtn_lw_1.UseVisualStyleBackColor = True
        '
        'Rbtn_lw_2
        '
        Me.Rbtn_lw_2.AutoSize = True
        Me.Rbtn_lw_2.Checked = True
        Me.Rbtn_lw_2.Location = New System.Drawing.Point(150, -3)
        Me.Rbtn_lw_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Rbtn_lw_2.Name = "Rbtn_lw_2"
        Me.Rbtn_lw_2.Size = New System.Drawing.Size(119, 21)
        Me.Rbtn_lw_2.TabIndex = 52
        Me.Rbtn_lw_2.TabStop = True
        Me.Rbtn_lw_2.Text = "Lline Width= 2"
        Me.Rbtn_lw_2.UseVisualStyleBackColor = True
        '
        'Rbtn_lw_3
        '
        Me.Rbtn_lw_3.AutoSize = True
        Me.Rbtn_lw_3.Location = New System.Drawing.Point(300, -3)
        Me.Rbtn_lw_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Rbtn_lw_3.Name = "Rbtn_lw_3"
        Me.Rbtn_lw_3.Size = New System.Drawing.Size(116, 21)
        Me.Rbtn_lw_3.TabIndex = 53
        Me.Rbtn_lw_3.Text = "Line Width= 3"
        Me.Rbtn_lw_3.UseVisualStyleBackColor = True
        '
        'Tbp_lines
        '
        Me.Tbp_lines.AutoScroll = True
        Me.Tbp_lines.Controls.Add(Me.chk_Enthalpie)
        Me.Tbp_lines.Controls.Add(Me.Chk_dampdruk)
        Me.Tbp_lines.Controls.Add(Me.Chk_Soortelijke_massa)
        Me.Tbp_lines.Controls.Add(Me.chk_wet_bulb)
        Me.Tbp_lines.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_lines.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tbp_lines.Name = "Tbp_lines"
        Me.Tbp_lines.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_lines.TabIndex = 2
        Me.Tbp_lines.Text = "Type Lines"
        Me.Tbp_lines.UseVisualStyleBackColor = True
        '
        'chk_Enthalpie
        '
        Me.chk_Enthalpie.AutoSize = True
        Me.chk_Enthalpie.Location = New System.Drawing.Point(0, -3)
        Me.chk_Enthalpie.Margin = New System.Windows.Forms.Padding(0)
        Me.chk_Enthalpie.Name = "chk_Enthalpie"
        Me.chk_Enthalpie.Size = New System.Drawing.Size(85, 21)
        Me.chk_Enthalpie.TabIndex = 47
        Me.chk_Enthalpie.Text = "Enthalpy"
        Me.chk_Enthalpie.UseVisualStyleBackColor = True
        '
        'Chk_dampdruk
        '
        Me.Chk_dampdruk.AutoSize = True
        Me.Chk_dampdruk.Location = New System.Drawing.Point(365, -3)
        Me.Chk_dampdruk.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Chk_dampdruk.Name = "Chk_dampdruk"
        Me.Chk_dampdruk.Size = New System.Drawing.Size(128, 21)
        Me.Chk_dampdruk.TabIndex = 50
        Me.Chk_dampdruk.Text = "Vapor pressure"
        Me.Chk_dampdruk.UseVisualStyleBackColor = True
        '
        'Chk_Soortelijke_massa
        '
        Me.Chk_Soortelijke_massa.AutoSize = True
        Me.Chk_Soortelijke_massa.Location = New System.Drawing.Point(105, -3)
        Me.Chk_Soortelijke_massa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Chk_Soortelijke_massa.Name = "Chk_Soortelijke_massa"
        Me.Chk_Soortelijke_massa.Size = New System.Drawing.Size(111, 21)
        Me.Chk_Soortelijke_massa.TabIndex = 48
        Me.Chk_Soortelijke_massa.Text = "Spec.density"
        Me.Chk_Soortelijke_massa.UseVisualStyleBackColor = True
        '
        'chk_wet_bulb
        '
        Me.chk_wet_bulb.AutoSize = True
        Me.chk_wet_bulb.Location = New System.Drawing.Point(255, -3)
        Me.chk_wet_bulb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chk_wet_bulb.Name = "chk_wet_bulb"
        Me.chk_wet_bulb.Size = New System.Drawing.Size(87, 21)
        Me.chk_wet_bulb.TabIndex = 49
        Me.chk_wet_bulb.Text = "Wet Bulb"
        Me.chk_wet_bulb.UseVisualStyleBackColor = True
        '
        'Tbp_air_pressure
        '
        Me.Tbp_air_pressure.Controls.Add(Me.hsb_druk)
        Me.Tbp_air_pressure.Controls.Add(Me.Lbl_air_pressure)
        Me.Tbp_air_pressure.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_air_pressure.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tbp_air_pressure.Name = "Tbp_air_pressure"
        Me.Tbp_air_pressure.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_air_pressure.TabIndex = 3
        Me.Tbp_air_pressure.Text = "Air Pressure"
        Me.Tbp_air_pressure.UseVisualStyleBackColor = True
        '
        'hsb_druk
        '
        Me.hsb_druk.Location = New System.Drawing.Point(133, -1)
        Me.hsb_druk.Maximum = 2500
        Me.hsb_druk.Name = "hsb_druk"
        Me.hsb_druk.Size = New System.Drawing.Size(200, 16)
        Me.hsb_druk.SmallChange = 10
        Me.hsb_druk.TabIndex = 57
        '
        'Lbl_air_pressure
        '
        Me.Lbl_air_pressure.AutoSize = True
        Me.Lbl_air_pressure.Location = New System.Drawing.Point(400, -1)
        Me.Lbl_air_pressure.Name = "Lbl_air_pressure"
        Me.Lbl_air_pressure.Size = New System.Drawing.Size(150, 17)
        Me.Lbl_air_pressure.TabIndex = 56
        Me.Lbl_air_pressure.Text = "1013 mBar Hoogte 0M"
        '
        'Tbp_Temp_Range
        '
        Me.Tbp_Temp_Range.Controls.Add(Me.Cmb_temp_range)
        Me.Tbp_Temp_Range.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_Temp_Range.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tbp_Temp_Range.Name = "Tbp_Temp_Range"
        Me.Tbp_Temp_Range.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_Temp_Range.TabIndex = 4
        Me.Tbp_Temp_Range.Text = "Temp Range"
        Me.Tbp_Temp_Range.UseVisualStyleBackColor = True
        '
        'Cmb_temp_range
        '
        Me.Cmb_temp_range.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_temp_range.FormattingEnabled = True
        Me.Cmb_temp_range.Items.AddRange(New Object() {"-25..100 ºC", "-25..20 ºC", "0..40 ºC", "20..60 ºC", "40..80 ºC", "60..100 ºC"})
        Me.Cmb_temp_range.Location = New System.Drawing.Point(245, -1)
        Me.Cmb_temp_range.Margin = New System.Windows.Forms.Padding(0)
        Me.Cmb_temp_range.Name = "Cmb_temp_range"
        Me.Cmb_temp_range.Size = New System.Drawing.Size(144, 24)
        Me.Cmb_temp_range.TabIndex = 57
        Me.Cmb_temp_range.Text = "0..40  ºC"
        '
        'Tbp_raster
        '
        Me.Tbp_raster.Controls.Add(Me.Chkb_X_minor)
        Me.Tbp_raster.Controls.Add(Me.Chkb_Y_Major)
        Me.Tbp_raster.Controls.Add(Me.Chkb_X_Major)
        Me.Tbp_raster.Controls.Add(Me.Chkb_Y_minor)
        Me.Tbp_raster.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_raster.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tbp_raster.Name = "Tbp_raster"
        Me.Tbp_raster.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_raster.TabIndex = 5
        Me.Tbp_raster.Text = "Raster"
        Me.Tbp_raster.UseVisualStyleBackColor = True
        '
        'Chkb_X_minor
        '
        Me.Chkb_X_minor.AutoSize = True
        Me.Chkb_X_minor.Checked = True
        Me.Chkb_X_minor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chkb_X_minor.Location = New System.Drawing.Point(0, -2)
        Me.Chkb_X_minor.Margin = New System.Windows.Forms.Padding(0)
        Me.Chkb_X_minor.Name = "Chkb_X_minor"
        Me.Chkb_X_minor.Size = New System.Drawing.Size(82, 21)
        Me.Chkb_X_minor.TabIndex = 41
        Me.Chkb_X_minor.Text = "X_minor"
        Me.Chkb_X_minor.UseVisualStyleBackColor = True
        '
        'Chkb_Y_Major
        '
        Me.Chkb_Y_Major.AutoSize = True
        Me.Chkb_Y_Major.Checked = True
        Me.Chkb_Y_Major.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chkb_Y_Major.Location = New System.Drawing.Point(400, -2)
        Me.Chkb_Y_Major.Margin = New System.Windows.Forms.Padding(0)
        Me.Chkb_Y_Major.Name = "Chkb_Y_Major"
        Me.Chkb_Y_Major.Size = New System.Drawing.Size(82, 21)
        Me.Chkb_Y_Major.TabIndex = 45
        Me.Chkb_Y_Major.Text = "Y_Major"
        Me.Chkb_Y_Major.UseVisualStyleBackColor = True
        '
        'Chkb_X_Major
        '
        Me.Chkb_X_Major.AutoSize = True
        Me.Chkb_X_Major.Checked = True
        Me.Chkb_X_Major.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chkb_X_Major.Location = New System.Drawing.Point(133, -2)
        Me.Chkb_X_Major.Margin = New System.Windows.Forms.Padding(0)
        Me.Chkb_X_Major.Name = "Chkb_X_Major"
        Me.Chkb_X_Major.Size = New System.Drawing.Size(82, 21)
        Me.Chkb_X_Major.TabIndex = 42
        Me.Chkb_X_Major.Text = "X_Major"
        Me.Chkb_X_Major.UseVisualStyleBackColor = True
        '
        'Chkb_Y_minor
        '
        Me.Chkb_Y_minor.AutoSize = True
        Me.Chkb_Y_minor.Checked = True
        Me.Chkb_Y_minor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chkb_Y_minor.Location = New System.Drawing.Point(267, -2)
        Me.Chkb_Y_minor.Margin = New System.Windows.Forms.Padding(0)
        Me.Chkb_Y_minor.Name = "Chkb_Y_minor"
        Me.Chkb_Y_minor.Size = New System.Drawing.Size(862, 21)
        Me.Chkb_Y_minor.TabIndex = 43
        Me.Chkb_Y_minor.Text = resources.GetString("Chkb_Y_minor.Text")
        Me.Chkb_Y_minor.UseVisualStyleBackColor = True
        '
        'Tbp_clear
        '
        Me.Tbp_clear.Controls.Add(Me.btn_verwijder_lijnen)
        Me.Tbp_clear.Location = New System.Drawing.Point(4, 16)
        Me.Tbp_clear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tbp_clear.Name = "Tbp_clear"
        Me.Tbp_clear.Size = New System.Drawing.Size(642, 21)
        Me.Tbp_clear.TabIndex = 6
        Me.Tbp_clear.Text = "Clear"
        Me.Tbp_clear.UseVisualStyleBackColor = True
        '
        'btn_verwijder_lijnen
        '
        Me.btn_verwijder_lijnen.Location = New System.Drawing.Point(133, -2)
        Me.btn_verwijder_lijnen.Margin = New System.Windows.Forms.Padding(0)
        Me.btn_verwijder_lijnen.Name = "btn_verwijder_lijnen"
        Me.btn_verwijder_lijnen.Size = New System.Drawing.Size(104, 22)
        Me.btn_verwijder_lijnen.TabIndex = 40
        Me.btn_verwijder_lijnen.Text = "All Lines"
        Me.btn_verwijder_lijnen.UseVisualStyleBackColor = True
        '
        'Timer_zg1
        '
        Me.Timer_zg1.Enabled = True
        Me.Timer_zg1.Interval = 300
        '
        'timer_load
        '
        Me.timer_load.Enabled = True
        Me.timer_load.Interval = 500
        '
        'Website_link
        '
        Me.Website_link.AutoSize = True
        Me.Website_link.Location = New System.Drawing.Point(752, 230)
        Me.Website_link.Name = "Website_link"
        Me.Website_link.Size = New System.Drawing.Size(59, 17)
        Me.Website_link.TabIndex = 59
        Me.Website_link.TabStop = True
        Me.Website_link.Text = "Website"
        '
        'grafiek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 260)
        Me.Controls.Add(Me.Website_link)
        Me.Controls.Add(Me.hsb_druk_1)
        Me.Controls.Add(Me.Zg1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "grafiek"
        Me.Text = "grafiek"
        Me.hsb_druk_1.ResumeLayout(False)
        Me.Tbp_lines_10_20.ResumeLayout(False)
        Me.Tbp_lines_10_20.PerformLayout()
        Me.tbp_thicness.ResumeLayout(False)
        Me.tbp_thicness.PerformLayout()
        Me.Tbp_lines.ResumeLayout(False)
        Me.Tbp_lines.PerformLayout()
        Me.Tbp_air_pressure.ResumeLayout(False)
        Me.Tbp_air_pressure.PerformLayout()
        Me.Tbp_Temp_Range.ResumeLayout(False)
        Me.Tbp_raster.ResumeLayout(False)
        Me.Tbp_raster.PerformLayout()
        Me.Tbp_clear.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Zg1 As ZedGraph.ZedGraphControl
    Friend WithEvents hsb_druk_1 As System.Windows.Forms.TabControl
    Friend WithEvents Tbp_lines_10_20 As System.Windows.Forms.TabPage
    Friend WithEvents line_10 As System.Windows.Forms.RadioButton
End Class
