Partial Class Form3
    Inherits System.Windows.Forms.Form

    'LET OP: de volgende procedure is vereist voor de Windows Form Designer
    'Deze kan worden gewijzigd met de Windows Form Designer.  
    'Gebruik niet de code-editor om deze te bewerken.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.lbl_vunit1_ld = New System.Windows.Forms.Label()
        Me.lbl_vunit1_water_h = New System.Windows.Forms.Label()
        Me.lbl_vunit1_abs = New System.Windows.Forms.Label()
        Me.lbl_vunit2 = New System.Windows.Forms.Label()
        Me.lbl_vunit1_rv = New System.Windows.Forms.Label()
        Me.fra_varunit1 = New System.Windows.Forms.GroupBox()
        Me.lbl_vunit1_t = New System.Windows.Forms.Label()
        Me.lbl_vunit2_ld = New System.Windows.Forms.Label()
        Me.varunit = New System.Windows.Forms.GroupBox()
        Me.lbl_b_temp_2 = New System.Windows.Forms.Label()
        Me.lbl_b_vocht_2 = New System.Windows.Forms.Label()
        Me.Lbl_b_abs_2 = New System.Windows.Forms.Label()
        Me.lbl_b_abs_h = New System.Windows.Forms.Label()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.lbl_buit_ld = New System.Windows.Forms.Label()
        Me.lbl_b_kg_lucht_s = New System.Windows.Forms.Label()
        Me.lbl_b_kg_lucht = New System.Windows.Forms.Label()
        Me.fra_varunit2 = New System.Windows.Forms.GroupBox()
        Me.lbl_vunit2_water_h = New System.Windows.Forms.Label()
        Me.lbl_vunit2_abs = New System.Windows.Forms.Label()
        Me.lbl_vunit2_rv = New System.Windows.Forms.Label()
        Me.lbl_vunit2_t = New System.Windows.Forms.Label()
        Me.lbl_vunit3_t = New System.Windows.Forms.Label()
        Me.lbl_vunit4_ld = New System.Windows.Forms.Label()
        Me.lbl_vunit3_rv = New System.Windows.Forms.Label()
        Me.lbl_vunit4_water_h = New System.Windows.Forms.Label()
        Me.lbl_vunit4_abs = New System.Windows.Forms.Label()
        Me.fra_varunit4 = New System.Windows.Forms.GroupBox()
        Me.lbl_vunit4_rv = New System.Windows.Forms.Label()
        Me.lbl_vunit4_t = New System.Windows.Forms.Label()
        Me.vunits = New System.Windows.Forms.GroupBox()
        Me.fra_varunit3 = New System.Windows.Forms.GroupBox()
        Me.lbl_vunit3_ld = New System.Windows.Forms.Label()
        Me.lbl_vunit3_water_h = New System.Windows.Forms.Label()
        Me.lbl_vunit3_abs = New System.Windows.Forms.Label()
        Me.Lbl_vUNITs_Con = New System.Windows.Forms.Label()
        Me.Lbl_vUNIT4_Con = New System.Windows.Forms.Label()
        Me.Lbl_vUNIT3_Con = New System.Windows.Forms.Label()
        Me.Lbl_vUNIT2_Con = New System.Windows.Forms.Label()
        Me.Lbl_vUNIT1_Con = New System.Windows.Forms.Label()
        Me.vunit4_condens = New System.Windows.Forms.PictureBox()
        Me.vunit3_condens = New System.Windows.Forms.PictureBox()
        Me.vunit2_condens = New System.Windows.Forms.PictureBox()
        Me.vunit1_condens = New System.Windows.Forms.PictureBox()
        Me.varunit4 = New System.Windows.Forms.GroupBox()
        Me.hsb_varunit4 = New System.Windows.Forms.HScrollBar()
        Me.lbl_vunit4_med_dt = New System.Windows.Forms.Label()
        Me.lbl_vunit4_med_h = New System.Windows.Forms.Label()
        Me.lbl_vunit4_med_s = New System.Windows.Forms.Label()
        Me.lbl_vunit4 = New System.Windows.Forms.Label()
        Me.varunit3 = New System.Windows.Forms.GroupBox()
        Me.hsb_varunit3 = New System.Windows.Forms.HScrollBar()
        Me.lbl_vunit3_med_dt = New System.Windows.Forms.Label()
        Me.lbl_vunit3_med_h = New System.Windows.Forms.Label()
        Me.lbl_vunit3_med_s = New System.Windows.Forms.Label()
        Me.lbl_vunit3 = New System.Windows.Forms.Label()
        Me.varunit1 = New System.Windows.Forms.GroupBox()
        Me.hsb_varunit1 = New System.Windows.Forms.HScrollBar()
        Me.lbl_vunit1_med_dt = New System.Windows.Forms.Label()
        Me.lbl_vunit1 = New System.Windows.Forms.Label()
        Me.lbl_vunit1_med_h = New System.Windows.Forms.Label()
        Me.lbl_vunit1_med_s = New System.Windows.Forms.Label()
        Me.varunit2 = New System.Windows.Forms.GroupBox()
        Me.hsb_varunit2 = New System.Windows.Forms.HScrollBar()
        Me.lbl_vunit2_med_dt = New System.Windows.Forms.Label()
        Me.lbl_vunit2_med_h = New System.Windows.Forms.Label()
        Me.lbl_vunit2_med_s = New System.Windows.Forms.Label()
        Me.leeg = New System.Windows.Forms.PictureBox()
        Me.ventilator = New System.Windows.Forms.PictureBox()
        Me.bevochtigen = New System.Windows.Forms.PictureBox()
        Me.koelen = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT3_ekj = New System.Windows.Forms.Label()
        Me.fra_unit3 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT3_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_TEmp = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_ekj = New System.Windows.Forms.Label()
        Me.verwarmen = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT4_abs = New System.Windows.Forms.Label()
        Me.fra_unit2 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT2_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2_TEmp = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1_ld = New System.Windows.Forms.Label()
        Me.fra_unit1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT1_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1_T = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1_rv = New System.Windows.Forms.Label()
        Me.lbl_buNIT_ekj = New System.Windows.Forms.Label()
        Me.lbl_bUNIT_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_TEmp = New System.Windows.Forms.Label()
        Me.lbl_bUNIT_hoogte = New System.Windows.Forms.Label()
        Me.hsb_b_rv = New System.Windows.Forms.HScrollBar()
        Me.lbl_bUNIT_abs = New System.Windows.Forms.Label()
        Me.buitenunit = New System.Windows.Forms.GroupBox()
        Me.lbl_bUNIT_rv = New System.Windows.Forms.Label()
        Me.hsb_b_ld = New System.Windows.Forms.HScrollBar()
        Me.hsb_b_t = New System.Windows.Forms.HScrollBar()
        Me.lbl_bUNIT_TEMP = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Lbl_UNIT4_rv = New System.Windows.Forms.Label()
        Me.Print_screen = New System.Windows.Forms.Button()
        Me.fra_unit4 = New System.Windows.Forms.GroupBox()
        Me.unit2_pic = New System.Windows.Forms.PictureBox()
        Me.unit2 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT_2_WAARDE = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Lbl_UNIT_3_WAARDE = New System.Windows.Forms.Label()
        Me.unit1 = New System.Windows.Forms.GroupBox()
        Me.unit1_pic = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT_1_WAARDE = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.condens_c = New System.Windows.Forms.PictureBox()
        Me.condens_b = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.condens_a = New System.Windows.Forms.PictureBox()
        Me.unit3_pic = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNITs_Con = New System.Windows.Forms.Label()
        Me.unit4_condens = New System.Windows.Forms.PictureBox()
        Me.unit3_condens = New System.Windows.Forms.PictureBox()
        Me.unit2_condens = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT_4_WAARDE = New System.Windows.Forms.Label()
        Me.unit1_condens = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT4_Con = New System.Windows.Forms.Label()
        Me.unit4 = New System.Windows.Forms.GroupBox()
        Me.unit4_pic = New System.Windows.Forms.PictureBox()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.unit3 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Lbl_UNIT3_Con = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2_Con = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1_Con = New System.Windows.Forms.Label()
        Me.units = New System.Windows.Forms.GroupBox()
        Me.fra_varunit1.SuspendLayout()
        Me.varunit.SuspendLayout()
        Me.fra_varunit2.SuspendLayout()
        Me.fra_varunit4.SuspendLayout()
        Me.vunits.SuspendLayout()
        Me.fra_varunit3.SuspendLayout()
        CType(Me.vunit4_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vunit3_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vunit2_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vunit1_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.varunit4.SuspendLayout()
        Me.varunit3.SuspendLayout()
        Me.varunit1.SuspendLayout()
        Me.varunit2.SuspendLayout()
        CType(Me.leeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ventilator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bevochtigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.koelen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_unit3.SuspendLayout()
        CType(Me.verwarmen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_unit2.SuspendLayout()
        Me.fra_unit1.SuspendLayout()
        Me.buitenunit.SuspendLayout()
        Me.fra_unit4.SuspendLayout()
        CType(Me.unit2_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.unit2.SuspendLayout()
        Me.unit1.SuspendLayout()
        CType(Me.unit1_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.condens_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.condens_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.condens_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit3_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit4_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit3_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit2_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit1_condens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.unit4.SuspendLayout()
        CType(Me.unit4_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.unit3.SuspendLayout()
        Me.units.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_vunit1_ld
        '
        Me.lbl_vunit1_ld.Location = New System.Drawing.Point(2, 105)
        Me.lbl_vunit1_ld.Name = "lbl_vunit1_ld"
        Me.lbl_vunit1_ld.Size = New System.Drawing.Size(128, 22)
        Me.lbl_vunit1_ld.TabIndex = 32
        Me.lbl_vunit1_ld.Text = "vunit1_ld"
        '
        'lbl_vunit1_water_h
        '
        Me.lbl_vunit1_water_h.Location = New System.Drawing.Point(2, 82)
        Me.lbl_vunit1_water_h.Name = "lbl_vunit1_water_h"
        Me.lbl_vunit1_water_h.Size = New System.Drawing.Size(132, 20)
        Me.lbl_vunit1_water_h.TabIndex = 30
        Me.lbl_vunit1_water_h.Text = "vunit1_water_h"
        '
        'lbl_vunit1_abs
        '
        Me.lbl_vunit1_abs.Location = New System.Drawing.Point(2, 58)
        Me.lbl_vunit1_abs.Name = "lbl_vunit1_abs"
        Me.lbl_vunit1_abs.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit1_abs.TabIndex = 31
        Me.lbl_vunit1_abs.Text = "vunit1_abs"
        '
        'lbl_vunit2
        '
        Me.lbl_vunit2.Location = New System.Drawing.Point(2, 22)
        Me.lbl_vunit2.Name = "lbl_vunit2"
        Me.lbl_vunit2.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit2.TabIndex = 0
        Me.lbl_vunit2.Text = "vunit2"
        '
        'lbl_vunit1_rv
        '
        Me.lbl_vunit1_rv.Location = New System.Drawing.Point(2, 35)
        Me.lbl_vunit1_rv.Name = "lbl_vunit1_rv"
        Me.lbl_vunit1_rv.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit1_rv.TabIndex = 29
        Me.lbl_vunit1_rv.Text = "vunit1_rv"
        '
        'fra_varunit1
        '
        Me.fra_varunit1.BackColor = System.Drawing.Color.Cyan
        Me.fra_varunit1.Controls.Add(Me.lbl_vunit1_ld)
        Me.fra_varunit1.Controls.Add(Me.lbl_vunit1_abs)
        Me.fra_varunit1.Controls.Add(Me.lbl_vunit1_water_h)
        Me.fra_varunit1.Controls.Add(Me.lbl_vunit1_rv)
        Me.fra_varunit1.Controls.Add(Me.lbl_vunit1_t)
        Me.fra_varunit1.Location = New System.Drawing.Point(308, 35)
        Me.fra_varunit1.Name = "fra_varunit1"
        Me.fra_varunit1.Size = New System.Drawing.Size(138, 146)
        Me.fra_varunit1.TabIndex = 42
        Me.fra_varunit1.TabStop = False
        '
        'lbl_vunit1_t
        '
        Me.lbl_vunit1_t.Location = New System.Drawing.Point(2, 12)
        Me.lbl_vunit1_t.Name = "lbl_vunit1_t"
        Me.lbl_vunit1_t.Size = New System.Drawing.Size(96, 20)
        Me.lbl_vunit1_t.TabIndex = 28
        Me.lbl_vunit1_t.Text = "vunit1_t"
        '
        'lbl_vunit2_ld
        '
        Me.lbl_vunit2_ld.Location = New System.Drawing.Point(2, 105)
        Me.lbl_vunit2_ld.Name = "lbl_vunit2_ld"
        Me.lbl_vunit2_ld.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit2_ld.TabIndex = 33
        Me.lbl_vunit2_ld.Text = "vunit2_ld"
        '
        'varunit
        '
        Me.varunit.BackColor = System.Drawing.Color.Cyan
        Me.varunit.Controls.Add(Me.lbl_b_temp_2)
        Me.varunit.Controls.Add(Me.lbl_b_vocht_2)
        Me.varunit.Controls.Add(Me.Lbl_b_abs_2)
        Me.varunit.Controls.Add(Me.lbl_b_abs_h)
        Me.varunit.Controls.Add(Me.HScrollBar5)
        Me.varunit.Controls.Add(Me.lbl_buit_ld)
        Me.varunit.Controls.Add(Me.lbl_b_kg_lucht_s)
        Me.varunit.Controls.Add(Me.lbl_b_kg_lucht)
        Me.varunit.Location = New System.Drawing.Point(6, 29)
        Me.varunit.Name = "varunit"
        Me.varunit.Size = New System.Drawing.Size(160, 218)
        Me.varunit.TabIndex = 41
        Me.varunit.TabStop = False
        '
        'lbl_b_temp_2
        '
        Me.lbl_b_temp_2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_b_temp_2.Location = New System.Drawing.Point(3, 111)
        Me.lbl_b_temp_2.Name = "lbl_b_temp_2"
        Me.lbl_b_temp_2.Size = New System.Drawing.Size(154, 20)
        Me.lbl_b_temp_2.TabIndex = 44
        Me.lbl_b_temp_2.Text = "b_temp_2"
        Me.lbl_b_temp_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_b_vocht_2
        '
        Me.lbl_b_vocht_2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_b_vocht_2.Location = New System.Drawing.Point(3, 131)
        Me.lbl_b_vocht_2.Name = "lbl_b_vocht_2"
        Me.lbl_b_vocht_2.Size = New System.Drawing.Size(154, 20)
        Me.lbl_b_vocht_2.TabIndex = 43
        Me.lbl_b_vocht_2.Text = "b_vocht_2"
        Me.lbl_b_vocht_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_b_abs_2
        '
        Me.Lbl_b_abs_2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lbl_b_abs_2.Location = New System.Drawing.Point(3, 151)
        Me.Lbl_b_abs_2.Name = "Lbl_b_abs_2"
        Me.Lbl_b_abs_2.Size = New System.Drawing.Size(154, 22)
        Me.Lbl_b_abs_2.TabIndex = 42
        Me.Lbl_b_abs_2.Text = "b_abs_2"
        Me.Lbl_b_abs_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_b_abs_h
        '
        Me.lbl_b_abs_h.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_b_abs_h.Location = New System.Drawing.Point(3, 173)
        Me.lbl_b_abs_h.Name = "lbl_b_abs_h"
        Me.lbl_b_abs_h.Size = New System.Drawing.Size(154, 20)
        Me.lbl_b_abs_h.TabIndex = 41
        Me.lbl_b_abs_h.Text = "b_abs_h"
        Me.lbl_b_abs_h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar5
        '
        Me.HScrollBar5.Dock = System.Windows.Forms.DockStyle.Top
        Me.HScrollBar5.LargeChange = 100
        Me.HScrollBar5.Location = New System.Drawing.Point(3, 64)
        Me.HScrollBar5.Maximum = 3000
        Me.HScrollBar5.Minimum = 2000
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(154, 24)
        Me.HScrollBar5.SmallChange = 10
        Me.HScrollBar5.TabIndex = 40
        Me.HScrollBar5.Value = 2000
        '
        'lbl_buit_ld
        '
        Me.lbl_buit_ld.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_buit_ld.Location = New System.Drawing.Point(3, 193)
        Me.lbl_buit_ld.Name = "lbl_buit_ld"
        Me.lbl_buit_ld.Size = New System.Drawing.Size(154, 22)
        Me.lbl_buit_ld.TabIndex = 39
        Me.lbl_buit_ld.Text = "buit_ld"
        Me.lbl_buit_ld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_b_kg_lucht_s
        '
        Me.lbl_b_kg_lucht_s.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_b_kg_lucht_s.Location = New System.Drawing.Point(3, 44)
        Me.lbl_b_kg_lucht_s.Name = "lbl_b_kg_lucht_s"
        Me.lbl_b_kg_lucht_s.Size = New System.Drawing.Size(154, 20)
        Me.lbl_b_kg_lucht_s.TabIndex = 36
        Me.lbl_b_kg_lucht_s.Text = "b_kg_lucht_s"
        Me.lbl_b_kg_lucht_s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_b_kg_lucht
        '
        Me.lbl_b_kg_lucht.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_b_kg_lucht.Location = New System.Drawing.Point(3, 22)
        Me.lbl_b_kg_lucht.Name = "lbl_b_kg_lucht"
        Me.lbl_b_kg_lucht.Size = New System.Drawing.Size(154, 22)
        Me.lbl_b_kg_lucht.TabIndex = 33
        Me.lbl_b_kg_lucht.Text = "b_kg_lucht"
        Me.lbl_b_kg_lucht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fra_varunit2
        '
        Me.fra_varunit2.BackColor = System.Drawing.Color.Cyan
        Me.fra_varunit2.Controls.Add(Me.lbl_vunit2_ld)
        Me.fra_varunit2.Controls.Add(Me.lbl_vunit2_water_h)
        Me.fra_varunit2.Controls.Add(Me.lbl_vunit2_abs)
        Me.fra_varunit2.Controls.Add(Me.lbl_vunit2_rv)
        Me.fra_varunit2.Controls.Add(Me.lbl_vunit2_t)
        Me.fra_varunit2.Location = New System.Drawing.Point(590, 35)
        Me.fra_varunit2.Name = "fra_varunit2"
        Me.fra_varunit2.Size = New System.Drawing.Size(136, 146)
        Me.fra_varunit2.TabIndex = 43
        Me.fra_varunit2.TabStop = False
        '
        'lbl_vunit2_water_h
        '
        Me.lbl_vunit2_water_h.Location = New System.Drawing.Point(2, 82)
        Me.lbl_vunit2_water_h.Name = "lbl_vunit2_water_h"
        Me.lbl_vunit2_water_h.Size = New System.Drawing.Size(132, 20)
        Me.lbl_vunit2_water_h.TabIndex = 32
        Me.lbl_vunit2_water_h.Text = "vunit2_water_h"
        '
        'lbl_vunit2_abs
        '
        Me.lbl_vunit2_abs.Location = New System.Drawing.Point(2, 58)
        Me.lbl_vunit2_abs.Name = "lbl_vunit2_abs"
        Me.lbl_vunit2_abs.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit2_abs.TabIndex = 31
        Me.lbl_vunit2_abs.Text = "vunit2_abs"
        '
        'lbl_vunit2_rv
        '
        Me.lbl_vunit2_rv.Location = New System.Drawing.Point(2, 35)
        Me.lbl_vunit2_rv.Name = "lbl_vunit2_rv"
        Me.lbl_vunit2_rv.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit2_rv.TabIndex = 30
        Me.lbl_vunit2_rv.Text = "vunit2_rv"
        '
        'lbl_vunit2_t
        '
        Me.lbl_vunit2_t.Location = New System.Drawing.Point(2, 12)
        Me.lbl_vunit2_t.Name = "lbl_vunit2_t"
        Me.lbl_vunit2_t.Size = New System.Drawing.Size(96, 20)
        Me.lbl_vunit2_t.TabIndex = 29
        Me.lbl_vunit2_t.Text = "vunit2_t"
        '
        'lbl_vunit3_t
        '
        Me.lbl_vunit3_t.Location = New System.Drawing.Point(2, 12)
        Me.lbl_vunit3_t.Name = "lbl_vunit3_t"
        Me.lbl_vunit3_t.Size = New System.Drawing.Size(96, 20)
        Me.lbl_vunit3_t.TabIndex = 30
        Me.lbl_vunit3_t.Text = "vunit3_t"
        '
        'lbl_vunit4_ld
        '
        Me.lbl_vunit4_ld.Location = New System.Drawing.Point(2, 105)
        Me.lbl_vunit4_ld.Name = "lbl_vunit4_ld"
        Me.lbl_vunit4_ld.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit4_ld.TabIndex = 35
        Me.lbl_vunit4_ld.Text = "vunit4_ld"
        '
        'lbl_vunit3_rv
        '
        Me.lbl_vunit3_rv.Location = New System.Drawing.Point(2, 35)
        Me.lbl_vunit3_rv.Name = "lbl_vunit3_rv"
        Me.lbl_vunit3_rv.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit3_rv.TabIndex = 31
        Me.lbl_vunit3_rv.Text = "vunit2_rv"
        '
        'lbl_vunit4_water_h
        '
        Me.lbl_vunit4_water_h.Location = New System.Drawing.Point(2, 82)
        Me.lbl_vunit4_water_h.Name = "lbl_vunit4_water_h"
        Me.lbl_vunit4_water_h.Size = New System.Drawing.Size(132, 20)
        Me.lbl_vunit4_water_h.TabIndex = 34
        Me.lbl_vunit4_water_h.Text = "vunit4_water_h"
        '
        'lbl_vunit4_abs
        '
        Me.lbl_vunit4_abs.Location = New System.Drawing.Point(2, 58)
        Me.lbl_vunit4_abs.Name = "lbl_vunit4_abs"
        Me.lbl_vunit4_abs.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit4_abs.TabIndex = 33
        Me.lbl_vunit4_abs.Text = "vunit4_abs"
        '
        'fra_varunit4
        '
        Me.fra_varunit4.BackColor = System.Drawing.Color.Cyan
        Me.fra_varunit4.Controls.Add(Me.lbl_vunit4_ld)
        Me.fra_varunit4.Controls.Add(Me.lbl_vunit4_water_h)
        Me.fra_varunit4.Controls.Add(Me.lbl_vunit4_abs)
        Me.fra_varunit4.Controls.Add(Me.lbl_vunit4_rv)
        Me.fra_varunit4.Controls.Add(Me.lbl_vunit4_t)
        Me.fra_varunit4.Location = New System.Drawing.Point(1152, 35)
        Me.fra_varunit4.Name = "fra_varunit4"
        Me.fra_varunit4.Size = New System.Drawing.Size(138, 146)
        Me.fra_varunit4.TabIndex = 45
        Me.fra_varunit4.TabStop = False
        '
        'lbl_vunit4_rv
        '
        Me.lbl_vunit4_rv.Location = New System.Drawing.Point(2, 35)
        Me.lbl_vunit4_rv.Name = "lbl_vunit4_rv"
        Me.lbl_vunit4_rv.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit4_rv.TabIndex = 32
        Me.lbl_vunit4_rv.Text = "vunit4_rv"
        '
        'lbl_vunit4_t
        '
        Me.lbl_vunit4_t.Location = New System.Drawing.Point(2, 12)
        Me.lbl_vunit4_t.Name = "lbl_vunit4_t"
        Me.lbl_vunit4_t.Size = New System.Drawing.Size(96, 20)
        Me.lbl_vunit4_t.TabIndex = 31
        Me.lbl_vunit4_t.Text = "vunit4_t"
        '
        'vunits
        '
        Me.vunits.BackColor = System.Drawing.Color.White
        Me.vunits.Controls.Add(Me.fra_varunit4)
        Me.vunits.Controls.Add(Me.fra_varunit3)
        Me.vunits.Controls.Add(Me.fra_varunit2)
        Me.vunits.Controls.Add(Me.fra_varunit1)
        Me.vunits.Controls.Add(Me.varunit)
        Me.vunits.Controls.Add(Me.Lbl_vUNITs_Con)
        Me.vunits.Controls.Add(Me.Lbl_vUNIT4_Con)
        Me.vunits.Controls.Add(Me.Lbl_vUNIT3_Con)
        Me.vunits.Controls.Add(Me.Lbl_vUNIT2_Con)
        Me.vunits.Controls.Add(Me.Lbl_vUNIT1_Con)
        Me.vunits.Controls.Add(Me.vunit4_condens)
        Me.vunits.Controls.Add(Me.vunit3_condens)
        Me.vunits.Controls.Add(Me.vunit2_condens)
        Me.vunits.Controls.Add(Me.vunit1_condens)
        Me.vunits.Controls.Add(Me.varunit4)
        Me.vunits.Controls.Add(Me.varunit3)
        Me.vunits.Controls.Add(Me.varunit1)
        Me.vunits.Controls.Add(Me.varunit2)
        Me.vunits.Dock = System.Windows.Forms.DockStyle.Top
        Me.vunits.Location = New System.Drawing.Point(0, 322)
        Me.vunits.Name = "vunits"
        Me.vunits.Size = New System.Drawing.Size(1335, 292)
        Me.vunits.TabIndex = 32
        Me.vunits.TabStop = False
        Me.vunits.Text = "vunits"
        '
        'fra_varunit3
        '
        Me.fra_varunit3.BackColor = System.Drawing.Color.Cyan
        Me.fra_varunit3.Controls.Add(Me.lbl_vunit3_ld)
        Me.fra_varunit3.Controls.Add(Me.lbl_vunit3_water_h)
        Me.fra_varunit3.Controls.Add(Me.lbl_vunit3_abs)
        Me.fra_varunit3.Controls.Add(Me.lbl_vunit3_rv)
        Me.fra_varunit3.Controls.Add(Me.lbl_vunit3_t)
        Me.fra_varunit3.Location = New System.Drawing.Point(870, 35)
        Me.fra_varunit3.Name = "fra_varunit3"
        Me.fra_varunit3.Size = New System.Drawing.Size(138, 146)
        Me.fra_varunit3.TabIndex = 44
        Me.fra_varunit3.TabStop = False
        '
        'lbl_vunit3_ld
        '
        Me.lbl_vunit3_ld.Location = New System.Drawing.Point(2, 105)
        Me.lbl_vunit3_ld.Name = "lbl_vunit3_ld"
        Me.lbl_vunit3_ld.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit3_ld.TabIndex = 34
        Me.lbl_vunit3_ld.Text = "vunit3_ld"
        '
        'lbl_vunit3_water_h
        '
        Me.lbl_vunit3_water_h.Location = New System.Drawing.Point(2, 82)
        Me.lbl_vunit3_water_h.Name = "lbl_vunit3_water_h"
        Me.lbl_vunit3_water_h.Size = New System.Drawing.Size(132, 20)
        Me.lbl_vunit3_water_h.TabIndex = 33
        Me.lbl_vunit3_water_h.Text = "vunit3_water_h"
        '
        'lbl_vunit3_abs
        '
        Me.lbl_vunit3_abs.Location = New System.Drawing.Point(2, 58)
        Me.lbl_vunit3_abs.Name = "lbl_vunit3_abs"
        Me.lbl_vunit3_abs.Size = New System.Drawing.Size(96, 22)
        Me.lbl_vunit3_abs.TabIndex = 32
        Me.lbl_vunit3_abs.Text = "vunit3_abs"
        '
        'Lbl_vUNITs_Con
        '
        Me.Lbl_vUNITs_Con.Location = New System.Drawing.Point(1228, 234)
        Me.Lbl_vUNITs_Con.Name = "Lbl_vUNITs_Con"
        Me.Lbl_vUNITs_Con.Size = New System.Drawing.Size(112, 23)
        Me.Lbl_vUNITs_Con.TabIndex = 40
        Me.Lbl_vUNITs_Con.Text = "vUNITs_C"
        '
        'Lbl_vUNIT4_Con
        '
        Me.Lbl_vUNIT4_Con.Location = New System.Drawing.Point(1050, 246)
        Me.Lbl_vUNIT4_Con.Name = "Lbl_vUNIT4_Con"
        Me.Lbl_vUNIT4_Con.Size = New System.Drawing.Size(116, 23)
        Me.Lbl_vUNIT4_Con.TabIndex = 39
        Me.Lbl_vUNIT4_Con.Text = "vUNIT4_c"
        '
        'Lbl_vUNIT3_Con
        '
        Me.Lbl_vUNIT3_Con.Location = New System.Drawing.Point(754, 246)
        Me.Lbl_vUNIT3_Con.Name = "Lbl_vUNIT3_Con"
        Me.Lbl_vUNIT3_Con.Size = New System.Drawing.Size(141, 23)
        Me.Lbl_vUNIT3_Con.TabIndex = 38
        Me.Lbl_vUNIT3_Con.Text = "vUNIT3_C"
        '
        'Lbl_vUNIT2_Con
        '
        Me.Lbl_vUNIT2_Con.Location = New System.Drawing.Point(474, 234)
        Me.Lbl_vUNIT2_Con.Name = "Lbl_vUNIT2_Con"
        Me.Lbl_vUNIT2_Con.Size = New System.Drawing.Size(140, 23)
        Me.Lbl_vUNIT2_Con.TabIndex = 37
        Me.Lbl_vUNIT2_Con.Text = "vUNIT2_C"
        '
        'Lbl_vUNIT1_Con
        '
        Me.Lbl_vUNIT1_Con.Location = New System.Drawing.Point(192, 234)
        Me.Lbl_vUNIT1_Con.Name = "Lbl_vUNIT1_Con"
        Me.Lbl_vUNIT1_Con.Size = New System.Drawing.Size(141, 23)
        Me.Lbl_vUNIT1_Con.TabIndex = 36
        Me.Lbl_vUNIT1_Con.Text = "vUNIT1_C"
        '
        'vunit4_condens
        '
        Me.vunit4_condens.Image = CType(resources.GetObject("vunit4_condens.Image"), System.Drawing.Image)
        Me.vunit4_condens.Location = New System.Drawing.Point(1062, 198)
        Me.vunit4_condens.Name = "vunit4_condens"
        Me.vunit4_condens.Size = New System.Drawing.Size(52, 48)
        Me.vunit4_condens.TabIndex = 35
        Me.vunit4_condens.TabStop = False
        '
        'vunit3_condens
        '
        Me.vunit3_condens.Image = CType(resources.GetObject("vunit3_condens.Image"), System.Drawing.Image)
        Me.vunit3_condens.Location = New System.Drawing.Point(782, 198)
        Me.vunit3_condens.Name = "vunit3_condens"
        Me.vunit3_condens.Size = New System.Drawing.Size(51, 48)
        Me.vunit3_condens.TabIndex = 34
        Me.vunit3_condens.TabStop = False
        '
        'vunit2_condens
        '
        Me.vunit2_condens.Image = CType(resources.GetObject("vunit2_condens.Image"), System.Drawing.Image)
        Me.vunit2_condens.Location = New System.Drawing.Point(500, 188)
        Me.vunit2_condens.Name = "vunit2_condens"
        Me.vunit2_condens.Size = New System.Drawing.Size(51, 48)
        Me.vunit2_condens.TabIndex = 33
        Me.vunit2_condens.TabStop = False
        '
        'vunit1_condens
        '
        Me.vunit1_condens.Image = CType(resources.GetObject("vunit1_condens.Image"), System.Drawing.Image)
        Me.vunit1_condens.Location = New System.Drawing.Point(218, 188)
        Me.vunit1_condens.Name = "vunit1_condens"
        Me.vunit1_condens.Size = New System.Drawing.Size(51, 48)
        Me.vunit1_condens.TabIndex = 32
        Me.vunit1_condens.TabStop = False
        '
        'varunit4
        '
        Me.varunit4.BackColor = System.Drawing.Color.Cyan
        Me.varunit4.Controls.Add(Me.hsb_varunit4)
        Me.varunit4.Controls.Add(Me.lbl_vunit4_med_dt)
        Me.varunit4.Controls.Add(Me.lbl_vunit4_med_h)
        Me.varunit4.Controls.Add(Me.lbl_vunit4_med_s)
        Me.varunit4.Controls.Add(Me.lbl_vunit4)
        Me.varunit4.Location = New System.Drawing.Point(1024, 35)
        Me.varunit4.Name = "varunit4"
        Me.varunit4.Size = New System.Drawing.Size(128, 146)
        Me.varunit4.TabIndex = 18
        Me.varunit4.TabStop = False
        Me.varunit4.Text = "varunit4"
        '
        'hsb_varunit4
        '
        Me.hsb_varunit4.Location = New System.Drawing.Point(6, 102)
        Me.hsb_varunit4.Name = "hsb_varunit4"
        Me.hsb_varunit4.Size = New System.Drawing.Size(112, 21)
        Me.hsb_varunit4.TabIndex = 4
        Me.hsb_varunit4.Value = 25
        '
        'lbl_vunit4_med_dt
        '
        Me.lbl_vunit4_med_dt.Location = New System.Drawing.Point(2, 117)
        Me.lbl_vunit4_med_dt.Name = "lbl_vunit4_med_dt"
        Me.lbl_vunit4_med_dt.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit4_med_dt.TabIndex = 3
        Me.lbl_vunit4_med_dt.Text = "vunit4_med_dt"
        '
        'lbl_vunit4_med_h
        '
        Me.lbl_vunit4_med_h.Location = New System.Drawing.Point(2, 95)
        Me.lbl_vunit4_med_h.Name = "lbl_vunit4_med_h"
        Me.lbl_vunit4_med_h.Size = New System.Drawing.Size(128, 20)
        Me.lbl_vunit4_med_h.TabIndex = 2
        Me.lbl_vunit4_med_h.Text = "vunit4_med_h"
        '
        'lbl_vunit4_med_s
        '
        Me.lbl_vunit4_med_s.Location = New System.Drawing.Point(2, 72)
        Me.lbl_vunit4_med_s.Name = "lbl_vunit4_med_s"
        Me.lbl_vunit4_med_s.Size = New System.Drawing.Size(122, 22)
        Me.lbl_vunit4_med_s.TabIndex = 1
        Me.lbl_vunit4_med_s.Text = "vunit4_med_s"
        '
        'lbl_vunit4
        '
        Me.lbl_vunit4.Location = New System.Drawing.Point(2, 22)
        Me.lbl_vunit4.Name = "lbl_vunit4"
        Me.lbl_vunit4.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit4.TabIndex = 0
        Me.lbl_vunit4.Text = "vunit4"
        '
        'varunit3
        '
        Me.varunit3.BackColor = System.Drawing.Color.Cyan
        Me.varunit3.Controls.Add(Me.hsb_varunit3)
        Me.varunit3.Controls.Add(Me.lbl_vunit3_med_dt)
        Me.varunit3.Controls.Add(Me.lbl_vunit3_med_h)
        Me.varunit3.Controls.Add(Me.lbl_vunit3_med_s)
        Me.varunit3.Controls.Add(Me.lbl_vunit3)
        Me.varunit3.Location = New System.Drawing.Point(742, 35)
        Me.varunit3.Name = "varunit3"
        Me.varunit3.Size = New System.Drawing.Size(128, 146)
        Me.varunit3.TabIndex = 17
        Me.varunit3.TabStop = False
        Me.varunit3.Text = "varunit3"
        '
        'hsb_varunit3
        '
        Me.hsb_varunit3.Location = New System.Drawing.Point(6, 102)
        Me.hsb_varunit3.Name = "hsb_varunit3"
        Me.hsb_varunit3.Size = New System.Drawing.Size(112, 21)
        Me.hsb_varunit3.TabIndex = 4
        Me.hsb_varunit3.Value = 25
        '
        'lbl_vunit3_med_dt
        '
        Me.lbl_vunit3_med_dt.Location = New System.Drawing.Point(2, 117)
        Me.lbl_vunit3_med_dt.Name = "lbl_vunit3_med_dt"
        Me.lbl_vunit3_med_dt.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit3_med_dt.TabIndex = 3
        Me.lbl_vunit3_med_dt.Text = "vunit3_med_dt"
        '
        'lbl_vunit3_med_h
        '
        Me.lbl_vunit3_med_h.Location = New System.Drawing.Point(2, 95)
        Me.lbl_vunit3_med_h.Name = "lbl_vunit3_med_h"
        Me.lbl_vunit3_med_h.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit3_med_h.TabIndex = 2
        Me.lbl_vunit3_med_h.Text = "vunit3_med_h"
        '
        'lbl_vunit3_med_s
        '
        Me.lbl_vunit3_med_s.Location = New System.Drawing.Point(2, 72)
        Me.lbl_vunit3_med_s.Name = "lbl_vunit3_med_s"
        Me.lbl_vunit3_med_s.Size = New System.Drawing.Size(122, 22)
        Me.lbl_vunit3_med_s.TabIndex = 1
        Me.lbl_vunit3_med_s.Text = "vunit3_med_s"
        '
        'lbl_vunit3
        '
        Me.lbl_vunit3.Location = New System.Drawing.Point(2, 22)
        Me.lbl_vunit3.Name = "lbl_vunit3"
        Me.lbl_vunit3.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit3.TabIndex = 0
        Me.lbl_vunit3.Text = "vunit3"
        '
        'varunit1
        '
        Me.varunit1.BackColor = System.Drawing.Color.Cyan
        Me.varunit1.Controls.Add(Me.hsb_varunit1)
        Me.varunit1.Controls.Add(Me.lbl_vunit1_med_dt)
        Me.varunit1.Controls.Add(Me.lbl_vunit1)
        Me.varunit1.Controls.Add(Me.lbl_vunit1_med_h)
        Me.varunit1.Controls.Add(Me.lbl_vunit1_med_s)
        Me.varunit1.Location = New System.Drawing.Point(176, 35)
        Me.varunit1.Name = "varunit1"
        Me.varunit1.Size = New System.Drawing.Size(128, 146)
        Me.varunit1.TabIndex = 8
        Me.varunit1.TabStop = False
        Me.varunit1.Text = "varunit1"
        '
        'hsb_varunit1
        '
        Me.hsb_varunit1.Location = New System.Drawing.Point(6, 102)
        Me.hsb_varunit1.Name = "hsb_varunit1"
        Me.hsb_varunit1.Size = New System.Drawing.Size(112, 21)
        Me.hsb_varunit1.TabIndex = 4
        Me.hsb_varunit1.Value = 25
        '
        'lbl_vunit1_med_dt
        '
        Me.lbl_vunit1_med_dt.Location = New System.Drawing.Point(2, 117)
        Me.lbl_vunit1_med_dt.Name = "lbl_vunit1_med_dt"
        Me.lbl_vunit1_med_dt.Size = New System.Drawing.Size(122, 23)
        Me.lbl_vunit1_med_dt.TabIndex = 3
        Me.lbl_vunit1_med_dt.Text = "vunit1_med_dt"
        '
        'lbl_vunit1
        '
        Me.lbl_vunit1.Location = New System.Drawing.Point(2, 22)
        Me.lbl_vunit1.Name = "lbl_vunit1"
        Me.lbl_vunit1.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit1.TabIndex = 2
        Me.lbl_vunit1.Text = "vunit1"
        '
        'lbl_vunit1_med_h
        '
        Me.lbl_vunit1_med_h.Location = New System.Drawing.Point(2, 95)
        Me.lbl_vunit1_med_h.Name = "lbl_vunit1_med_h"
        Me.lbl_vunit1_med_h.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit1_med_h.TabIndex = 1
        Me.lbl_vunit1_med_h.Text = "vunit1_med_h"
        '
        'lbl_vunit1_med_s
        '
        Me.lbl_vunit1_med_s.Location = New System.Drawing.Point(2, 72)
        Me.lbl_vunit1_med_s.Name = "lbl_vunit1_med_s"
        Me.lbl_vunit1_med_s.Size = New System.Drawing.Size(122, 22)
        Me.lbl_vunit1_med_s.TabIndex = 0
        Me.lbl_vunit1_med_s.Text = "vunit1_med_s"
        '
        'varunit2
        '
        Me.varunit2.BackColor = System.Drawing.Color.Cyan
        Me.varunit2.Controls.Add(Me.hsb_varunit2)
        Me.varunit2.Controls.Add(Me.lbl_vunit2_med_dt)
        Me.varunit2.Controls.Add(Me.lbl_vunit2_med_h)
        Me.varunit2.Controls.Add(Me.lbl_vunit2_med_s)
        Me.varunit2.Controls.Add(Me.lbl_vunit2)
        Me.varunit2.Location = New System.Drawing.Point(460, 35)
        Me.varunit2.Name = "varunit2"
        Me.varunit2.Size = New System.Drawing.Size(128, 146)
        Me.varunit2.TabIndex = 7
        Me.varunit2.TabStop = False
        Me.varunit2.Text = "varunit2"
        '
        'hsb_varunit2
        '
        Me.hsb_varunit2.Location = New System.Drawing.Point(6, 102)
        Me.hsb_varunit2.Name = "hsb_varunit2"
        Me.hsb_varunit2.Size = New System.Drawing.Size(112, 21)
        Me.hsb_varunit2.TabIndex = 4
        Me.hsb_varunit2.Value = 25
        '
        'lbl_vunit2_med_dt
        '
        Me.lbl_vunit2_med_dt.Location = New System.Drawing.Point(2, 117)
        Me.lbl_vunit2_med_dt.Name = "lbl_vunit2_med_dt"
        Me.lbl_vunit2_med_dt.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit2_med_dt.TabIndex = 3
        Me.lbl_vunit2_med_dt.Text = "vunit2_med_dt"
        '
        'lbl_vunit2_med_h
        '
        Me.lbl_vunit2_med_h.Location = New System.Drawing.Point(2, 95)
        Me.lbl_vunit2_med_h.Name = "lbl_vunit2_med_h"
        Me.lbl_vunit2_med_h.Size = New System.Drawing.Size(122, 20)
        Me.lbl_vunit2_med_h.TabIndex = 2
        Me.lbl_vunit2_med_h.Text = "vunit2_med_h"
        '
        'lbl_vunit2_med_s
        '
        Me.lbl_vunit2_med_s.Location = New System.Drawing.Point(2, 72)
        Me.lbl_vunit2_med_s.Name = "lbl_vunit2_med_s"
        Me.lbl_vunit2_med_s.Size = New System.Drawing.Size(122, 22)
        Me.lbl_vunit2_med_s.TabIndex = 1
        Me.lbl_vunit2_med_s.Text = "vunit2_med_s"
        '
        'leeg
        '
        Me.leeg.BackColor = System.Drawing.SystemColors.Control
        Me.leeg.Location = New System.Drawing.Point(819, 723)
        Me.leeg.Name = "leeg"
        Me.leeg.Size = New System.Drawing.Size(51, 48)
        Me.leeg.TabIndex = 31
        Me.leeg.TabStop = False
        '
        'ventilator
        '
        Me.ventilator.Image = CType(resources.GetObject("ventilator.Image"), System.Drawing.Image)
        Me.ventilator.Location = New System.Drawing.Point(742, 723)
        Me.ventilator.Name = "ventilator"
        Me.ventilator.Size = New System.Drawing.Size(52, 48)
        Me.ventilator.TabIndex = 30
        Me.ventilator.TabStop = False
        '
        'bevochtigen
        '
        Me.bevochtigen.Image = CType(resources.GetObject("bevochtigen.Image"), System.Drawing.Image)
        Me.bevochtigen.Location = New System.Drawing.Point(666, 723)
        Me.bevochtigen.Name = "bevochtigen"
        Me.bevochtigen.Size = New System.Drawing.Size(51, 48)
        Me.bevochtigen.TabIndex = 29
        Me.bevochtigen.TabStop = False
        '
        'koelen
        '
        Me.koelen.Image = CType(resources.GetObject("koelen.Image"), System.Drawing.Image)
        Me.koelen.Location = New System.Drawing.Point(590, 723)
        Me.koelen.Name = "koelen"
        Me.koelen.Size = New System.Drawing.Size(51, 48)
        Me.koelen.TabIndex = 28
        Me.koelen.TabStop = False
        '
        'Lbl_UNIT3_ekj
        '
        Me.Lbl_UNIT3_ekj.Location = New System.Drawing.Point(2, 78)
        Me.Lbl_UNIT3_ekj.Name = "Lbl_UNIT3_ekj"
        Me.Lbl_UNIT3_ekj.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT3_ekj.TabIndex = 22
        Me.Lbl_UNIT3_ekj.Text = "UNIT3_ekj"
        '
        'fra_unit3
        '
        Me.fra_unit3.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_ld)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_ekj)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_abs)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_rv)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_TEmp)
        Me.fra_unit3.Location = New System.Drawing.Point(870, 26)
        Me.fra_unit3.Name = "fra_unit3"
        Me.fra_unit3.Size = New System.Drawing.Size(106, 180)
        Me.fra_unit3.TabIndex = 38
        Me.fra_unit3.TabStop = False
        '
        'Lbl_UNIT3_ld
        '
        Me.Lbl_UNIT3_ld.Location = New System.Drawing.Point(2, 105)
        Me.Lbl_UNIT3_ld.Name = "Lbl_UNIT3_ld"
        Me.Lbl_UNIT3_ld.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT3_ld.TabIndex = 23
        Me.Lbl_UNIT3_ld.Text = "UNIT3_ld"
        '
        'Lbl_UNIT3_abs
        '
        Me.Lbl_UNIT3_abs.Location = New System.Drawing.Point(2, 58)
        Me.Lbl_UNIT3_abs.Name = "Lbl_UNIT3_abs"
        Me.Lbl_UNIT3_abs.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT3_abs.TabIndex = 21
        Me.Lbl_UNIT3_abs.Text = "UNIT3_abs"
        '
        'Lbl_UNIT3_rv
        '
        Me.Lbl_UNIT3_rv.Location = New System.Drawing.Point(2, 35)
        Me.Lbl_UNIT3_rv.Name = "Lbl_UNIT3_rv"
        Me.Lbl_UNIT3_rv.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT3_rv.TabIndex = 20
        Me.Lbl_UNIT3_rv.Text = "UNIT3_rv"
        '
        'Lbl_UNIT3_TEmp
        '
        Me.Lbl_UNIT3_TEmp.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT3_TEmp.Name = "Lbl_UNIT3_TEmp"
        Me.Lbl_UNIT3_TEmp.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT3_TEmp.TabIndex = 19
        Me.Lbl_UNIT3_TEmp.Text = "UNIT3_T"
        '
        'Lbl_UNIT4_ld
        '
        Me.Lbl_UNIT4_ld.Location = New System.Drawing.Point(2, 105)
        Me.Lbl_UNIT4_ld.Name = "Lbl_UNIT4_ld"
        Me.Lbl_UNIT4_ld.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT4_ld.TabIndex = 32
        Me.Lbl_UNIT4_ld.Text = "UNIT4_ld"
        '
        'Lbl_UNIT4_ekj
        '
        Me.Lbl_UNIT4_ekj.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_UNIT4_ekj.Name = "Lbl_UNIT4_ekj"
        Me.Lbl_UNIT4_ekj.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT4_ekj.TabIndex = 31
        Me.Lbl_UNIT4_ekj.Text = "UNIT4_ekj"
        '
        'verwarmen
        '
        Me.verwarmen.Image = CType(resources.GetObject("verwarmen.Image"), System.Drawing.Image)
        Me.verwarmen.Location = New System.Drawing.Point(512, 723)
        Me.verwarmen.Name = "verwarmen"
        Me.verwarmen.Size = New System.Drawing.Size(51, 48)
        Me.verwarmen.TabIndex = 27
        Me.verwarmen.TabStop = False
        '
        'Lbl_UNIT4_abs
        '
        Me.Lbl_UNIT4_abs.Location = New System.Drawing.Point(2, 58)
        Me.Lbl_UNIT4_abs.Name = "Lbl_UNIT4_abs"
        Me.Lbl_UNIT4_abs.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT4_abs.TabIndex = 30
        Me.Lbl_UNIT4_abs.Text = "UNIT4_abs"
        '
        'fra_unit2
        '
        Me.fra_unit2.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit2.Controls.Add(Me.Lbl_UNIT2_ld)
        Me.fra_unit2.Controls.Add(Me.Lbl_UNIT2_ekj)
        Me.fra_unit2.Controls.Add(Me.Lbl_UNIT2_abs)
        Me.fra_unit2.Controls.Add(Me.Lbl_UNIT2_rv)
        Me.fra_unit2.Controls.Add(Me.Lbl_UNIT2_TEmp)
        Me.fra_unit2.Location = New System.Drawing.Point(590, 26)
        Me.fra_unit2.Name = "fra_unit2"
        Me.fra_unit2.Size = New System.Drawing.Size(105, 180)
        Me.fra_unit2.TabIndex = 37
        Me.fra_unit2.TabStop = False
        '
        'Lbl_UNIT2_ld
        '
        Me.Lbl_UNIT2_ld.Location = New System.Drawing.Point(2, 105)
        Me.Lbl_UNIT2_ld.Name = "Lbl_UNIT2_ld"
        Me.Lbl_UNIT2_ld.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT2_ld.TabIndex = 17
        Me.Lbl_UNIT2_ld.Text = "UNIT2_ld"
        '
        'Lbl_UNIT2_ekj
        '
        Me.Lbl_UNIT2_ekj.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_UNIT2_ekj.Name = "Lbl_UNIT2_ekj"
        Me.Lbl_UNIT2_ekj.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT2_ekj.TabIndex = 16
        Me.Lbl_UNIT2_ekj.Text = "UNIT2_ekj"
        '
        'Lbl_UNIT2_abs
        '
        Me.Lbl_UNIT2_abs.Location = New System.Drawing.Point(2, 58)
        Me.Lbl_UNIT2_abs.Name = "Lbl_UNIT2_abs"
        Me.Lbl_UNIT2_abs.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT2_abs.TabIndex = 15
        Me.Lbl_UNIT2_abs.Text = "UNIT2_abs"
        '
        'Lbl_UNIT2_rv
        '
        Me.Lbl_UNIT2_rv.Location = New System.Drawing.Point(2, 35)
        Me.Lbl_UNIT2_rv.Name = "Lbl_UNIT2_rv"
        Me.Lbl_UNIT2_rv.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT2_rv.TabIndex = 14
        Me.Lbl_UNIT2_rv.Text = "UNIT2_rv"
        '
        'Lbl_UNIT2_TEmp
        '
        Me.Lbl_UNIT2_TEmp.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT2_TEmp.Name = "Lbl_UNIT2_TEmp"
        Me.Lbl_UNIT2_TEmp.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT2_TEmp.TabIndex = 13
        Me.Lbl_UNIT2_TEmp.Text = "UNIT2_T"
        '
        'Lbl_UNIT1_ld
        '
        Me.Lbl_UNIT1_ld.Location = New System.Drawing.Point(2, 105)
        Me.Lbl_UNIT1_ld.Name = "Lbl_UNIT1_ld"
        Me.Lbl_UNIT1_ld.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT1_ld.TabIndex = 9
        Me.Lbl_UNIT1_ld.Text = "UNIT1_ld"
        '
        'fra_unit1
        '
        Me.fra_unit1.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit1.Controls.Add(Me.Lbl_UNIT1_ld)
        Me.fra_unit1.Controls.Add(Me.Lbl_UNIT1_ekj)
        Me.fra_unit1.Controls.Add(Me.Lbl_UNIT1_abs)
        Me.fra_unit1.Controls.Add(Me.Lbl_UNIT1_T)
        Me.fra_unit1.Controls.Add(Me.Lbl_UNIT1_rv)
        Me.fra_unit1.Location = New System.Drawing.Point(333, 26)
        Me.fra_unit1.Name = "fra_unit1"
        Me.fra_unit1.Size = New System.Drawing.Size(105, 180)
        Me.fra_unit1.TabIndex = 36
        Me.fra_unit1.TabStop = False
        '
        'Lbl_UNIT1_ekj
        '
        Me.Lbl_UNIT1_ekj.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_UNIT1_ekj.Name = "Lbl_UNIT1_ekj"
        Me.Lbl_UNIT1_ekj.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT1_ekj.TabIndex = 8
        Me.Lbl_UNIT1_ekj.Text = "UNIT1_ekj"
        '
        'Lbl_UNIT1_abs
        '
        Me.Lbl_UNIT1_abs.Location = New System.Drawing.Point(2, 58)
        Me.Lbl_UNIT1_abs.Name = "Lbl_UNIT1_abs"
        Me.Lbl_UNIT1_abs.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT1_abs.TabIndex = 7
        Me.Lbl_UNIT1_abs.Text = "UNIT1_abs"
        '
        'Lbl_UNIT1_T
        '
        Me.Lbl_UNIT1_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT1_T.Name = "Lbl_UNIT1_T"
        Me.Lbl_UNIT1_T.Size = New System.Drawing.Size(99, 23)
        Me.Lbl_UNIT1_T.TabIndex = 6
        Me.Lbl_UNIT1_T.Text = "UNIT1_T"
        '
        'Lbl_UNIT1_rv
        '
        Me.Lbl_UNIT1_rv.Location = New System.Drawing.Point(2, 32)
        Me.Lbl_UNIT1_rv.Name = "Lbl_UNIT1_rv"
        Me.Lbl_UNIT1_rv.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT1_rv.TabIndex = 5
        Me.Lbl_UNIT1_rv.Text = "UNIT1_rv"
        '
        'lbl_buNIT_ekj
        '
        Me.lbl_buNIT_ekj.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_buNIT_ekj.Location = New System.Drawing.Point(3, 127)
        Me.lbl_buNIT_ekj.Name = "lbl_buNIT_ekj"
        Me.lbl_buNIT_ekj.Size = New System.Drawing.Size(154, 20)
        Me.lbl_buNIT_ekj.TabIndex = 26
        Me.lbl_buNIT_ekj.Text = "buNIT_ekj"
        Me.lbl_buNIT_ekj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_bUNIT_ld
        '
        Me.lbl_bUNIT_ld.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_bUNIT_ld.Location = New System.Drawing.Point(3, 179)
        Me.lbl_bUNIT_ld.Name = "lbl_bUNIT_ld"
        Me.lbl_bUNIT_ld.Size = New System.Drawing.Size(154, 22)
        Me.lbl_bUNIT_ld.TabIndex = 25
        Me.lbl_bUNIT_ld.Text = "bUNIT_ld"
        Me.lbl_bUNIT_ld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_UNIT4_TEmp
        '
        Me.Lbl_UNIT4_TEmp.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT4_TEmp.Name = "Lbl_UNIT4_TEmp"
        Me.Lbl_UNIT4_TEmp.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT4_TEmp.TabIndex = 28
        Me.Lbl_UNIT4_TEmp.Text = "UNIT4_T"
        '
        'lbl_bUNIT_hoogte
        '
        Me.lbl_bUNIT_hoogte.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_bUNIT_hoogte.Location = New System.Drawing.Point(3, 201)
        Me.lbl_bUNIT_hoogte.Name = "lbl_bUNIT_hoogte"
        Me.lbl_bUNIT_hoogte.Size = New System.Drawing.Size(154, 20)
        Me.lbl_bUNIT_hoogte.TabIndex = 24
        Me.lbl_bUNIT_hoogte.Text = "bUNIT_hoogte"
        Me.lbl_bUNIT_hoogte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsb_b_rv
        '
        Me.hsb_b_rv.Dock = System.Windows.Forms.DockStyle.Top
        Me.hsb_b_rv.LargeChange = 1
        Me.hsb_b_rv.Location = New System.Drawing.Point(3, 106)
        Me.hsb_b_rv.Maximum = 60
        Me.hsb_b_rv.Minimum = 50
        Me.hsb_b_rv.Name = "hsb_b_rv"
        Me.hsb_b_rv.Size = New System.Drawing.Size(154, 21)
        Me.hsb_b_rv.SmallChange = 10
        Me.hsb_b_rv.TabIndex = 23
        Me.hsb_b_rv.Value = 50
        '
        'lbl_bUNIT_abs
        '
        Me.lbl_bUNIT_abs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_bUNIT_abs.Location = New System.Drawing.Point(3, 86)
        Me.lbl_bUNIT_abs.Name = "lbl_bUNIT_abs"
        Me.lbl_bUNIT_abs.Size = New System.Drawing.Size(154, 20)
        Me.lbl_bUNIT_abs.TabIndex = 22
        Me.lbl_bUNIT_abs.Text = "bUNIT_abs"
        Me.lbl_bUNIT_abs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'buitenunit
        '
        Me.buitenunit.BackColor = System.Drawing.Color.Cyan
        Me.buitenunit.Controls.Add(Me.lbl_buNIT_ekj)
        Me.buitenunit.Controls.Add(Me.lbl_bUNIT_ld)
        Me.buitenunit.Controls.Add(Me.lbl_bUNIT_hoogte)
        Me.buitenunit.Controls.Add(Me.hsb_b_rv)
        Me.buitenunit.Controls.Add(Me.lbl_bUNIT_abs)
        Me.buitenunit.Controls.Add(Me.lbl_bUNIT_rv)
        Me.buitenunit.Controls.Add(Me.hsb_b_ld)
        Me.buitenunit.Controls.Add(Me.hsb_b_t)
        Me.buitenunit.Controls.Add(Me.lbl_bUNIT_TEMP)
        Me.buitenunit.Location = New System.Drawing.Point(6, 25)
        Me.buitenunit.Name = "buitenunit"
        Me.buitenunit.Size = New System.Drawing.Size(160, 245)
        Me.buitenunit.TabIndex = 41
        Me.buitenunit.TabStop = False
        Me.buitenunit.Text = "Buitentemp."
        '
        'lbl_bUNIT_rv
        '
        Me.lbl_bUNIT_rv.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_bUNIT_rv.Location = New System.Drawing.Point(3, 64)
        Me.lbl_bUNIT_rv.Name = "lbl_bUNIT_rv"
        Me.lbl_bUNIT_rv.Size = New System.Drawing.Size(154, 22)
        Me.lbl_bUNIT_rv.TabIndex = 21
        Me.lbl_bUNIT_rv.Text = "bUNIT_rv"
        Me.lbl_bUNIT_rv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsb_b_ld
        '
        Me.hsb_b_ld.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.hsb_b_ld.Location = New System.Drawing.Point(3, 221)
        Me.hsb_b_ld.Maximum = 2599
        Me.hsb_b_ld.Name = "hsb_b_ld"
        Me.hsb_b_ld.Size = New System.Drawing.Size(154, 21)
        Me.hsb_b_ld.TabIndex = 20
        '
        'hsb_b_t
        '
        Me.hsb_b_t.Dock = System.Windows.Forms.DockStyle.Top
        Me.hsb_b_t.LargeChange = 1
        Me.hsb_b_t.Location = New System.Drawing.Point(3, 44)
        Me.hsb_b_t.Maximum = 40
        Me.hsb_b_t.Name = "hsb_b_t"
        Me.hsb_b_t.Size = New System.Drawing.Size(154, 20)
        Me.hsb_b_t.SmallChange = 10
        Me.hsb_b_t.TabIndex = 19
        Me.hsb_b_t.Value = 10
        '
        'lbl_bUNIT_TEMP
        '
        Me.lbl_bUNIT_TEMP.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_bUNIT_TEMP.Location = New System.Drawing.Point(3, 22)
        Me.lbl_bUNIT_TEMP.Name = "lbl_bUNIT_TEMP"
        Me.lbl_bUNIT_TEMP.Size = New System.Drawing.Size(154, 22)
        Me.lbl_bUNIT_TEMP.TabIndex = 18
        Me.lbl_bUNIT_TEMP.Text = "l_bUNIT_TEMP"
        Me.lbl_bUNIT_TEMP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_bUNIT_TEMP.UseMnemonic = False
        '
        'PrintDocument1
        '
        '
        'Lbl_UNIT4_rv
        '
        Me.Lbl_UNIT4_rv.Location = New System.Drawing.Point(2, 35)
        Me.Lbl_UNIT4_rv.Name = "Lbl_UNIT4_rv"
        Me.Lbl_UNIT4_rv.Size = New System.Drawing.Size(99, 22)
        Me.Lbl_UNIT4_rv.TabIndex = 29
        Me.Lbl_UNIT4_rv.Text = "UNIT4_rv"
        '
        'Print_screen
        '
        Me.Print_screen.Location = New System.Drawing.Point(6, 282)
        Me.Print_screen.Name = "Print_screen"
        Me.Print_screen.Size = New System.Drawing.Size(141, 35)
        Me.Print_screen.TabIndex = 40
        Me.Print_screen.Text = "Print_Screen"
        '
        'fra_unit4
        '
        Me.fra_unit4.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_ld)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_ekj)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_abs)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_rv)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_TEmp)
        Me.fra_unit4.Location = New System.Drawing.Point(1138, 26)
        Me.fra_unit4.Name = "fra_unit4"
        Me.fra_unit4.Size = New System.Drawing.Size(106, 180)
        Me.fra_unit4.TabIndex = 39
        Me.fra_unit4.TabStop = False
        '
        'unit2_pic
        '
        Me.unit2_pic.Image = CType(resources.GetObject("unit2_pic.Image"), System.Drawing.Image)
        Me.unit2_pic.Location = New System.Drawing.Point(48, 48)
        Me.unit2_pic.Name = "unit2_pic"
        Me.unit2_pic.Size = New System.Drawing.Size(51, 48)
        Me.unit2_pic.TabIndex = 3
        Me.unit2_pic.TabStop = False
        '
        'unit2
        '
        Me.unit2.BackColor = System.Drawing.Color.Cyan
        Me.unit2.Controls.Add(Me.unit2_pic)
        Me.unit2.Controls.Add(Me.Lbl_UNIT_2_WAARDE)
        Me.unit2.Controls.Add(Me.HScrollBar2)
        Me.unit2.Controls.Add(Me.ComboBox2)
        Me.unit2.Location = New System.Drawing.Point(448, 26)
        Me.unit2.Name = "unit2"
        Me.unit2.Size = New System.Drawing.Size(144, 180)
        Me.unit2.TabIndex = 2
        Me.unit2.TabStop = False
        '
        'Lbl_UNIT_2_WAARDE
        '
        Me.Lbl_UNIT_2_WAARDE.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lbl_UNIT_2_WAARDE.Location = New System.Drawing.Point(3, 136)
        Me.Lbl_UNIT_2_WAARDE.Name = "Lbl_UNIT_2_WAARDE"
        Me.Lbl_UNIT_2_WAARDE.Size = New System.Drawing.Size(138, 20)
        Me.Lbl_UNIT_2_WAARDE.TabIndex = 2
        Me.Lbl_UNIT_2_WAARDE.Text = "UNIT_2_WAARDE"
        Me.Lbl_UNIT_2_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(3, 156)
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(138, 21)
        Me.HScrollBar2.TabIndex = 1
        '
        'ComboBox2
        '
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBox2.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(138, 28)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.Text = "ComboBox2"
        '
        'Lbl_UNIT_3_WAARDE
        '
        Me.Lbl_UNIT_3_WAARDE.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lbl_UNIT_3_WAARDE.Location = New System.Drawing.Point(3, 136)
        Me.Lbl_UNIT_3_WAARDE.Name = "Lbl_UNIT_3_WAARDE"
        Me.Lbl_UNIT_3_WAARDE.Size = New System.Drawing.Size(138, 20)
        Me.Lbl_UNIT_3_WAARDE.TabIndex = 2
        Me.Lbl_UNIT_3_WAARDE.Text = "UNIT_3_WAARDE"
        Me.Lbl_UNIT_3_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'unit1
        '
        Me.unit1.BackColor = System.Drawing.Color.Cyan
        Me.unit1.Controls.Add(Me.unit1_pic)
        Me.unit1.Controls.Add(Me.Lbl_UNIT_1_WAARDE)
        Me.unit1.Controls.Add(Me.HScrollBar1)
        Me.unit1.Controls.Add(Me.ComboBox1)
        Me.unit1.Location = New System.Drawing.Point(178, 26)
        Me.unit1.Name = "unit1"
        Me.unit1.Size = New System.Drawing.Size(144, 180)
        Me.unit1.TabIndex = 1
        Me.unit1.TabStop = False
        '
        'unit1_pic
        '
        Me.unit1_pic.Image = CType(resources.GetObject("unit1_pic.Image"), System.Drawing.Image)
        Me.unit1_pic.Location = New System.Drawing.Point(48, 48)
        Me.unit1_pic.Name = "unit1_pic"
        Me.unit1_pic.Size = New System.Drawing.Size(51, 48)
        Me.unit1_pic.TabIndex = 3
        Me.unit1_pic.TabStop = False
        '
        'Lbl_UNIT_1_WAARDE
        '
        Me.Lbl_UNIT_1_WAARDE.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lbl_UNIT_1_WAARDE.Location = New System.Drawing.Point(3, 136)
        Me.Lbl_UNIT_1_WAARDE.Name = "Lbl_UNIT_1_WAARDE"
        Me.Lbl_UNIT_1_WAARDE.Size = New System.Drawing.Size(138, 20)
        Me.Lbl_UNIT_1_WAARDE.TabIndex = 2
        Me.Lbl_UNIT_1_WAARDE.Text = "UNIT_1_WAARDE"
        Me.Lbl_UNIT_1_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(3, 156)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(138, 21)
        Me.HScrollBar1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBox1.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(138, 28)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "ComboBox1"
        '
        'condens_c
        '
        Me.condens_c.Image = CType(resources.GetObject("condens_c.Image"), System.Drawing.Image)
        Me.condens_c.Location = New System.Drawing.Point(1076, 712)
        Me.condens_c.Name = "condens_c"
        Me.condens_c.Size = New System.Drawing.Size(64, 58)
        Me.condens_c.TabIndex = 26
        Me.condens_c.TabStop = False
        '
        'condens_b
        '
        Me.condens_b.Image = CType(resources.GetObject("condens_b.Image"), System.Drawing.Image)
        Me.condens_b.Location = New System.Drawing.Point(986, 712)
        Me.condens_b.Name = "condens_b"
        Me.condens_b.Size = New System.Drawing.Size(64, 58)
        Me.condens_b.TabIndex = 25
        Me.condens_b.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'condens_a
        '
        Me.condens_a.Image = CType(resources.GetObject("condens_a.Image"), System.Drawing.Image)
        Me.condens_a.Location = New System.Drawing.Point(909, 712)
        Me.condens_a.Name = "condens_a"
        Me.condens_a.Size = New System.Drawing.Size(64, 58)
        Me.condens_a.TabIndex = 24
        Me.condens_a.TabStop = False
        '
        'unit3_pic
        '
        Me.unit3_pic.Image = CType(resources.GetObject("unit3_pic.Image"), System.Drawing.Image)
        Me.unit3_pic.Location = New System.Drawing.Point(48, 48)
        Me.unit3_pic.Name = "unit3_pic"
        Me.unit3_pic.Size = New System.Drawing.Size(51, 48)
        Me.unit3_pic.TabIndex = 3
        Me.unit3_pic.TabStop = False
        '
        'Lbl_UNITs_Con
        '
        Me.Lbl_UNITs_Con.Location = New System.Drawing.Point(1190, 257)
        Me.Lbl_UNITs_Con.Name = "Lbl_UNITs_Con"
        Me.Lbl_UNITs_Con.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_UNITs_Con.TabIndex = 35
        Me.Lbl_UNITs_Con.Text = "UNITs_C"
        '
        'unit4_condens
        '
        Me.unit4_condens.Image = CType(resources.GetObject("unit4_condens.Image"), System.Drawing.Image)
        Me.unit4_condens.Location = New System.Drawing.Point(1036, 222)
        Me.unit4_condens.Name = "unit4_condens"
        Me.unit4_condens.Size = New System.Drawing.Size(64, 48)
        Me.unit4_condens.TabIndex = 34
        Me.unit4_condens.TabStop = False
        '
        'unit3_condens
        '
        Me.unit3_condens.Image = CType(resources.GetObject("unit3_condens.Image"), System.Drawing.Image)
        Me.unit3_condens.Location = New System.Drawing.Point(768, 222)
        Me.unit3_condens.Name = "unit3_condens"
        Me.unit3_condens.Size = New System.Drawing.Size(64, 48)
        Me.unit3_condens.TabIndex = 33
        Me.unit3_condens.TabStop = False
        '
        'unit2_condens
        '
        Me.unit2_condens.Image = CType(resources.GetObject("unit2_condens.Image"), System.Drawing.Image)
        Me.unit2_condens.Location = New System.Drawing.Point(474, 222)
        Me.unit2_condens.Name = "unit2_condens"
        Me.unit2_condens.Size = New System.Drawing.Size(64, 48)
        Me.unit2_condens.TabIndex = 32
        Me.unit2_condens.TabStop = False
        '
        'Lbl_UNIT_4_WAARDE
        '
        Me.Lbl_UNIT_4_WAARDE.Location = New System.Drawing.Point(4, 102)
        Me.Lbl_UNIT_4_WAARDE.Name = "Lbl_UNIT_4_WAARDE"
        Me.Lbl_UNIT_4_WAARDE.Size = New System.Drawing.Size(134, 20)
        Me.Lbl_UNIT_4_WAARDE.TabIndex = 4
        Me.Lbl_UNIT_4_WAARDE.Text = "UNIT_4_WAARDE"
        Me.Lbl_UNIT_4_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'unit1_condens
        '
        Me.unit1_condens.Image = CType(resources.GetObject("unit1_condens.Image"), System.Drawing.Image)
        Me.unit1_condens.Location = New System.Drawing.Point(230, 222)
        Me.unit1_condens.Name = "unit1_condens"
        Me.unit1_condens.Size = New System.Drawing.Size(64, 48)
        Me.unit1_condens.TabIndex = 31
        Me.unit1_condens.TabStop = False
        Me.unit1_condens.Visible = False
        '
        'Lbl_UNIT4_Con
        '
        Me.Lbl_UNIT4_Con.Location = New System.Drawing.Point(1024, 282)
        Me.Lbl_UNIT4_Con.Name = "Lbl_UNIT4_Con"
        Me.Lbl_UNIT4_Con.Size = New System.Drawing.Size(104, 20)
        Me.Lbl_UNIT4_Con.TabIndex = 28
        Me.Lbl_UNIT4_Con.Text = "UNIT4_c"
        '
        'unit4
        '
        Me.unit4.BackColor = System.Drawing.Color.Cyan
        Me.unit4.Controls.Add(Me.Lbl_UNIT_4_WAARDE)
        Me.unit4.Controls.Add(Me.unit4_pic)
        Me.unit4.Controls.Add(Me.HScrollBar4)
        Me.unit4.Controls.Add(Me.ComboBox4)
        Me.unit4.Location = New System.Drawing.Point(998, 26)
        Me.unit4.Name = "unit4"
        Me.unit4.Size = New System.Drawing.Size(144, 180)
        Me.unit4.TabIndex = 22
        Me.unit4.TabStop = False
        '
        'unit4_pic
        '
        Me.unit4_pic.Image = CType(resources.GetObject("unit4_pic.Image"), System.Drawing.Image)
        Me.unit4_pic.Location = New System.Drawing.Point(48, 48)
        Me.unit4_pic.Name = "unit4_pic"
        Me.unit4_pic.Size = New System.Drawing.Size(51, 48)
        Me.unit4_pic.TabIndex = 3
        Me.unit4_pic.TabStop = False
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(3, 156)
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(138, 21)
        Me.HScrollBar4.TabIndex = 2
        '
        'ComboBox4
        '
        Me.ComboBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBox4.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(138, 28)
        Me.ComboBox4.TabIndex = 0
        Me.ComboBox4.Text = "ComboBox4"
        '
        'unit3
        '
        Me.unit3.BackColor = System.Drawing.Color.Cyan
        Me.unit3.Controls.Add(Me.unit3_pic)
        Me.unit3.Controls.Add(Me.Lbl_UNIT_3_WAARDE)
        Me.unit3.Controls.Add(Me.HScrollBar3)
        Me.unit3.Controls.Add(Me.ComboBox3)
        Me.unit3.Location = New System.Drawing.Point(730, 26)
        Me.unit3.Name = "unit3"
        Me.unit3.Size = New System.Drawing.Size(144, 180)
        Me.unit3.TabIndex = 13
        Me.unit3.TabStop = False
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(3, 156)
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(138, 21)
        Me.HScrollBar3.TabIndex = 1
        '
        'ComboBox3
        '
        Me.ComboBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBox3.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(138, 28)
        Me.ComboBox3.TabIndex = 0
        Me.ComboBox3.Text = "ComboBox3"
        '
        'Lbl_UNIT3_Con
        '
        Me.Lbl_UNIT3_Con.Location = New System.Drawing.Point(754, 269)
        Me.Lbl_UNIT3_Con.Name = "Lbl_UNIT3_Con"
        Me.Lbl_UNIT3_Con.Size = New System.Drawing.Size(104, 20)
        Me.Lbl_UNIT3_Con.TabIndex = 21
        Me.Lbl_UNIT3_Con.Text = "UNIT3_C"
        '
        'Lbl_UNIT2_Con
        '
        Me.Lbl_UNIT2_Con.Location = New System.Drawing.Point(460, 269)
        Me.Lbl_UNIT2_Con.Name = "Lbl_UNIT2_Con"
        Me.Lbl_UNIT2_Con.Size = New System.Drawing.Size(104, 20)
        Me.Lbl_UNIT2_Con.TabIndex = 20
        Me.Lbl_UNIT2_Con.Text = "UNIT2_C"
        '
        'Lbl_UNIT1_Con
        '
        Me.Lbl_UNIT1_Con.Location = New System.Drawing.Point(218, 269)
        Me.Lbl_UNIT1_Con.Name = "Lbl_UNIT1_Con"
        Me.Lbl_UNIT1_Con.Size = New System.Drawing.Size(96, 20)
        Me.Lbl_UNIT1_Con.TabIndex = 19
        Me.Lbl_UNIT1_Con.Text = "UNIT1_C"
        '
        'units
        '
        Me.units.BackColor = System.Drawing.Color.White
        Me.units.Controls.Add(Me.buitenunit)
        Me.units.Controls.Add(Me.Print_screen)
        Me.units.Controls.Add(Me.fra_unit4)
        Me.units.Controls.Add(Me.fra_unit3)
        Me.units.Controls.Add(Me.fra_unit2)
        Me.units.Controls.Add(Me.fra_unit1)
        Me.units.Controls.Add(Me.Lbl_UNITs_Con)
        Me.units.Controls.Add(Me.unit4_condens)
        Me.units.Controls.Add(Me.unit3_condens)
        Me.units.Controls.Add(Me.unit2_condens)
        Me.units.Controls.Add(Me.unit1_condens)
        Me.units.Controls.Add(Me.Lbl_UNIT4_Con)
        Me.units.Controls.Add(Me.unit4)
        Me.units.Controls.Add(Me.Lbl_UNIT3_Con)
        Me.units.Controls.Add(Me.Lbl_UNIT2_Con)
        Me.units.Controls.Add(Me.Lbl_UNIT1_Con)
        Me.units.Controls.Add(Me.unit3)
        Me.units.Controls.Add(Me.unit2)
        Me.units.Controls.Add(Me.unit1)
        Me.units.Dock = System.Windows.Forms.DockStyle.Top
        Me.units.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.units.Location = New System.Drawing.Point(0, 0)
        Me.units.Name = "units"
        Me.units.Size = New System.Drawing.Size(1335, 322)
        Me.units.TabIndex = 23
        Me.units.TabStop = False
        Me.units.Text = "1 kg lucht"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1335, 752)
        Me.Controls.Add(Me.vunits)
        Me.Controls.Add(Me.leeg)
        Me.Controls.Add(Me.ventilator)
        Me.Controls.Add(Me.bevochtigen)
        Me.Controls.Add(Me.koelen)
        Me.Controls.Add(Me.verwarmen)
        Me.Controls.Add(Me.condens_c)
        Me.Controls.Add(Me.condens_b)
        Me.Controls.Add(Me.condens_a)
        Me.Controls.Add(Me.units)
        Me.Name = "Form3"
        Me.Text = "Form3b"
        Me.fra_varunit1.ResumeLayout(False)
        Me.varunit.ResumeLayout(False)
        Me.fra_varunit2.ResumeLayout(False)
        Me.fra_varunit4.ResumeLayout(False)
        Me.vunits.ResumeLayout(False)
        Me.fra_varunit3.ResumeLayout(False)
        CType(Me.vunit4_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vunit3_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vunit2_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vunit1_condens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.varunit4.ResumeLayout(False)
        Me.varunit3.ResumeLayout(False)
        Me.varunit1.ResumeLayout(False)
        Me.varunit2.ResumeLayout(False)
        CType(Me.leeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ventilator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bevochtigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.koelen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_unit3.ResumeLayout(False)
        CType(Me.verwarmen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_unit2.ResumeLayout(False)
        Me.fra_unit1.ResumeLayout(False)
        Me.buitenunit.ResumeLayout(False)
        Me.fra_unit4.ResumeLayout(False)
        CType(Me.unit2_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.unit2.ResumeLayout(False)
        Me.unit1.ResumeLayout(False)
        CType(Me.unit1_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.condens_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.condens_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.condens_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit3_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit4_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit3_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit2_condens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit1_condens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.unit4.ResumeLayout(False)
        CType(Me.unit4_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.unit3.ResumeLayout(False)
        Me.units.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
