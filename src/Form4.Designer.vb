Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Lbl_UNIT1_Con = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2b_Con = New System.Windows.Forms.Label()
        Me.pbx_munit7a_c = New System.Windows.Forms.PictureBox()
        Me.munits = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT8_Con = New System.Windows.Forms.Label()
        Me.pbx_munit8_c = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT_t1 = New System.Windows.Forms.Label()
        Me.Lbl_UNIT_kw = New System.Windows.Forms.Label()
        Me.fra_wtw_2 = New System.Windows.Forms.GroupBox()
        Me.hsb_wtw_2 = New System.Windows.Forms.HScrollBar()
        Me.fra_wtw_1 = New System.Windows.Forms.GroupBox()
        Me.hsb_wtw_1 = New System.Windows.Forms.HScrollBar()
        Me.pbx_heatpump2 = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT7b_Con = New System.Windows.Forms.Label()
        Me.pbx_munit7b_c = New System.Windows.Forms.PictureBox()
        Me.pbx_munit2a_c = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT2a_Con = New System.Windows.Forms.Label()
        Me.pbx_plus = New System.Windows.Forms.PictureBox()
        Me.pbx_min = New System.Windows.Forms.PictureBox()
        Me.fra_room = New System.Windows.Forms.GroupBox()
        Me.lbl_e_input2 = New System.Windows.Forms.Label()
        Me.heatexchange = New System.Windows.Forms.PictureBox()
        Me.pbx_heatpump = New System.Windows.Forms.PictureBox()
        Me.fra_unit7a = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT7a_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7a_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7a_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7a_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7a_T = New System.Windows.Forms.Label()
        Me.fra_unit2a = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT2a_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2a_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2a_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2a_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2a_T = New System.Windows.Forms.Label()
        Me.fra_unit6b = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT6b_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6b_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6b_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6b_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6b_T = New System.Windows.Forms.Label()
        Me.fra_unit1b = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT1b_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1b_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1b_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1b_T = New System.Windows.Forms.Label()
        Me.warmtepomp_2 = New System.Windows.Forms.PictureBox()
        Me.lbl_e_input = New System.Windows.Forms.Label()
        Me.fra_unit5_kw = New System.Windows.Forms.GroupBox()
        Me.lbl_unit5_e_input = New System.Windows.Forms.Label()
        Me.lbl_unit5_condensor = New System.Windows.Forms.Label()
        Me.lbl_unit5_verdamper = New System.Windows.Forms.Label()
        Me.fra_unit4_kw = New System.Windows.Forms.GroupBox()
        Me.lbl_unit4_e_input = New System.Windows.Forms.Label()
        Me.lbl_unit4_condensor = New System.Windows.Forms.Label()
        Me.lbl_unit4_verdamper = New System.Windows.Forms.Label()
        Me.fra_unit3_kw = New System.Windows.Forms.GroupBox()
        Me.lbl_unit3_e_input = New System.Windows.Forms.Label()
        Me.lbl_unit3_condensor = New System.Windows.Forms.Label()
        Me.lbl_unit3_verdamper = New System.Windows.Forms.Label()
        Me.Btn_print_screen = New System.Windows.Forms.Button()
        Me.mbuitenunit = New System.Windows.Forms.GroupBox()
        Me.lbl_MBUNIT_ekj = New System.Windows.Forms.Label()
        Me.lbl_qm_buit = New System.Windows.Forms.Label()
        Me.lbl_qm_buit_m3 = New System.Windows.Forms.Label()
        Me.lbl_qm_buit_m3_h = New System.Windows.Forms.Label()
        Me.hsb_mb_ld = New System.Windows.Forms.HScrollBar()
        Me.lbl_mbUNIT_ld = New System.Windows.Forms.Label()
        Me.lbl_mbUNIT_hoogte = New System.Windows.Forms.Label()
        Me.hsb_mb_rv = New System.Windows.Forms.HScrollBar()
        Me.lbl_mbUNIT_abs = New System.Windows.Forms.Label()
        Me.lbl_mbUNIT_rv = New System.Windows.Forms.Label()
        Me.hsb_mb_t = New System.Windows.Forms.HScrollBar()
        Me.lbl_mbUNIT_TEMP = New System.Windows.Forms.Label()
        Me.warmtewiel_b = New System.Windows.Forms.PictureBox()
        Me.warmtewiel_a = New System.Windows.Forms.PictureBox()
        Me.lbl_v_terug = New System.Windows.Forms.Label()
        Me.kantherm_b = New System.Windows.Forms.PictureBox()
        Me.fra_unit7b = New System.Windows.Forms.GroupBox()
        Me.lbl_UNIT7b_kw = New System.Windows.Forms.Label()
        Me.Pbx_unit7b = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT7b_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7b_T = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7b_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT7b_rv = New System.Windows.Forms.Label()
        Me.fra_qm_toev = New System.Windows.Forms.GroupBox()
        Me.Lbl_qm_toev_m3_h = New System.Windows.Forms.Label()
        Me.Lbl_qm_toev_m3 = New System.Windows.Forms.Label()
        Me.hsb_flow = New System.Windows.Forms.HScrollBar()
        Me.fra_unit8 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT8_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT8_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT8_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT8_T = New System.Windows.Forms.Label()
        Me.lbl_qm_afv_m3_h = New System.Windows.Forms.Label()
        Me.lbl_qm_afv_m3 = New System.Windows.Forms.Label()
        Me.lbl_qm_afv = New System.Windows.Forms.Label()
        Me.fra_unit1a = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT1a_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1a_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1a_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1a_T = New System.Windows.Forms.Label()
        Me.Lbl_UNIT1a_ld = New System.Windows.Forms.Label()
        Me.fra_unit5 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT5_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT5_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT5_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT5_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT5_T = New System.Windows.Forms.Label()
        Me.fra_unit4 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT4_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_T = New System.Windows.Forms.Label()
        Me.fra_unit3 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT3_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT3_T = New System.Windows.Forms.Label()
        Me.fra_unit2b = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT2b_kw = New System.Windows.Forms.Label()
        Me.Pbx_unit2b = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT2b_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2b_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2b_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2b_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT2b_T = New System.Windows.Forms.Label()
        Me.fra_wtw_a = New System.Windows.Forms.GroupBox()
        Me.lbl_kw_2 = New System.Windows.Forms.Label()
        Me.pbx_munit7 = New System.Windows.Forms.PictureBox()
        Me.lbl_evaporator = New System.Windows.Forms.Label()
        Me.pbx_munit5_c = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT3_Con = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.warmtewinst_latent = New System.Windows.Forms.Label()
        Me.warmtewinst_totaal = New System.Windows.Forms.Label()
        Me.evmelor = New System.Windows.Forms.PictureBox()
        Me.warmtewinst_voelbaar = New System.Windows.Forms.Label()
        Me.Info = New System.Windows.Forms.Button()
        Me.warmtepomp_3 = New System.Windows.Forms.PictureBox()
        Me.Enthalpierendement = New System.Windows.Forms.Label()
        Me.Vochtrendement = New System.Windows.Forms.Label()
        Me.temperatuurrendement = New System.Windows.Forms.Label()
        Me.warmtewiel = New System.Windows.Forms.PictureBox()
        Me.kantherm = New System.Windows.Forms.PictureBox()
        Me.kruisstroomwisselaar = New System.Windows.Forms.PictureBox()
        Me.twincoil = New System.Windows.Forms.PictureBox()
        Me.lbl_compres = New System.Windows.Forms.Label()
        Me.Pbx_compressor = New System.Windows.Forms.PictureBox()
        Me.lbl_evapora = New System.Windows.Forms.Label()
        Me.lbl_conden = New System.Windows.Forms.Label()
        Me.Pbx_evaporator = New System.Windows.Forms.PictureBox()
        Me.Pbx_condensor = New System.Windows.Forms.PictureBox()
        Me.lbl_wtw_w_koelen = New System.Windows.Forms.Label()
        Me.Hsb_wtw_w_koelen = New System.Windows.Forms.HScrollBar()
        Me.lbl_wtw_w_cop = New System.Windows.Forms.Label()
        Me.Hsb_wtw_w_cop = New System.Windows.Forms.HScrollBar()
        Me.Hsb_tw_v_rendement = New System.Windows.Forms.HScrollBar()
        Me.Lbl_tw_v_rend = New System.Windows.Forms.Label()
        Me.Cbo_wtw_k = New System.Windows.Forms.ComboBox()
        Me.lbl_wtw_waarde = New System.Windows.Forms.Label()
        Me.Hsb_wtw_w = New System.Windows.Forms.HScrollBar()
        Me.fra_wtw_T = New System.Windows.Forms.GroupBox()
        Me.lbl_kw_1 = New System.Windows.Forms.Label()
        Me.pbx_munit2 = New System.Windows.Forms.PictureBox()
        Me.lbl_condensor = New System.Windows.Forms.Label()
        Me.hsb_kleppen = New System.Windows.Forms.HScrollBar()
        Me.lbl_klep_servo = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.kleppen_3 = New System.Windows.Forms.GroupBox()
        Me.lbl_qm_rec = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.kleppen_2 = New System.Windows.Forms.GroupBox()
        Me.kleppen_1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNITs_Con = New System.Windows.Forms.Label()
        Me.pbx_munit4_c = New System.Windows.Forms.PictureBox()
        Me.pbx_munit3_c = New System.Windows.Forms.PictureBox()
        Me.pbx_munit2b_c = New System.Windows.Forms.PictureBox()
        Me.pbx_munit1_c = New System.Windows.Forms.PictureBox()
        Me.Lbl_UNIT7a_Con = New System.Windows.Forms.Label()
        Me.munit6a = New System.Windows.Forms.GroupBox()
        Me.Lbl_UNIT6a_ld = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6a_ekj = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6a_rv = New System.Windows.Forms.Label()
        Me.Lbl_UNIT6a_T = New System.Windows.Forms.Label()
        Me.hsb_unit6_rv = New System.Windows.Forms.HScrollBar()
        Me.hsb_unit6_t = New System.Windows.Forms.HScrollBar()
        Me.Lbl_UNIT6a_abs = New System.Windows.Forms.Label()
        Me.Lbl_UNIT5_Con = New System.Windows.Forms.Label()
        Me.Lbl_UNIT4_Con = New System.Windows.Forms.Label()
        Me.munit5 = New System.Windows.Forms.GroupBox()
        Me.Lbl_mUNIT_5_W_cop = New System.Windows.Forms.Label()
        Me.hsb_unit5_w_cop = New System.Windows.Forms.HScrollBar()
        Me.munit5_pic = New System.Windows.Forms.PictureBox()
        Me.Lbl_mUNIT_5_WAARDE = New System.Windows.Forms.Label()
        Me.hsb_unit5_w = New System.Windows.Forms.HScrollBar()
        Me.Cbo_unit5 = New System.Windows.Forms.ComboBox()
        Me.munit4 = New System.Windows.Forms.GroupBox()
        Me.hsb_unit4_w_cop = New System.Windows.Forms.HScrollBar()
        Me.Lbl_mUNIT_4_W_cop = New System.Windows.Forms.Label()
        Me.munit4_pic = New System.Windows.Forms.PictureBox()
        Me.Lbl_mUNIT_4_WAARDE = New System.Windows.Forms.Label()
        Me.hsb_unit4_w = New System.Windows.Forms.HScrollBar()
        Me.Cbo_unit4 = New System.Windows.Forms.ComboBox()
        Me.munit3 = New System.Windows.Forms.GroupBox()
        Me.Lbl_mUNIT_3_W_cop = New System.Windows.Forms.Label()
        Me.hsb_unit3_w_cop = New System.Windows.Forms.HScrollBar()
        Me.munit3_pic = New System.Windows.Forms.PictureBox()
        Me.Lbl_mUNIT_3_WAARDE = New System.Windows.Forms.Label()
        Me.hsb_unit3_w = New System.Windows.Forms.HScrollBar()
        Me.Cbo_unit3 = New System.Windows.Forms.ComboBox()
        Me.mpomp = New System.Windows.Forms.PictureBox()
        Me.mwarmtewiel = New System.Windows.Forms.PictureBox()
        Me.mverwarmen = New System.Windows.Forms.PictureBox()
        Me.mkoelen = New System.Windows.Forms.PictureBox()
        Me.mbevochtigen = New System.Windows.Forms.PictureBox()
        Me.kantherm_a = New System.Windows.Forms.PictureBox()
        Me.mcondens_a = New System.Windows.Forms.PictureBox()
        Me.mcondens_b = New System.Windows.Forms.PictureBox()
        Me.mcondens_c = New System.Windows.Forms.PictureBox()
        Me.pbx_kantherm = New System.Windows.Forms.PictureBox()
        Me.pbx_k_wtw = New System.Windows.Forms.PictureBox()
        Me.warmtepomp = New System.Windows.Forms.PictureBox()
        Me.mventilator = New System.Windows.Forms.PictureBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mleeg = New System.Windows.Forms.PictureBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.pbx_munit7a_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.munits.SuspendLayout()
        CType(Me.pbx_munit8_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_wtw_2.SuspendLayout()
        Me.fra_wtw_1.SuspendLayout()
        CType(Me.pbx_heatpump2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit7b_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit2a_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_plus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heatexchange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_heatpump, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_unit7a.SuspendLayout()
        Me.fra_unit2a.SuspendLayout()
        Me.fra_unit6b.SuspendLayout()
        Me.fra_unit1b.SuspendLayout()
        CType(Me.warmtepomp_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_unit5_kw.SuspendLayout()
        Me.fra_unit4_kw.SuspendLayout()
        Me.fra_unit3_kw.SuspendLayout()
        Me.mbuitenunit.SuspendLayout()
        CType(Me.warmtewiel_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.warmtewiel_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kantherm_b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_unit7b.SuspendLayout()
        CType(Me.Pbx_unit7b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_qm_toev.SuspendLayout()
        Me.fra_unit8.SuspendLayout()
        Me.fra_unit1a.SuspendLayout()
        Me.fra_unit5.SuspendLayout()
        Me.fra_unit4.SuspendLayout()
        Me.fra_unit3.SuspendLayout()
        Me.fra_unit2b.SuspendLayout()
        CType(Me.Pbx_unit2b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_wtw_a.SuspendLayout()
        CType(Me.pbx_munit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit5_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.evmelor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.warmtepomp_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.warmtewiel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kantherm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kruisstroomwisselaar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.twincoil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_compressor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_evaporator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_condensor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_wtw_T.SuspendLayout()
        CType(Me.pbx_munit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kleppen_3.SuspendLayout()
        CType(Me.pbx_munit4_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit3_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit2b_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_munit1_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.munit6a.SuspendLayout()
        Me.munit5.SuspendLayout()
        CType(Me.munit5_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.munit4.SuspendLayout()
        CType(Me.munit4_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.munit3.SuspendLayout()
        CType(Me.munit3_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mpomp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mwarmtewiel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mverwarmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mkoelen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mbevochtigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kantherm_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mcondens_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mcondens_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mcondens_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_kantherm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_k_wtw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.warmtepomp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mventilator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mleeg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_UNIT1_Con
        '
        Me.Lbl_UNIT1_Con.Location = New System.Drawing.Point(358, 257)
        Me.Lbl_UNIT1_Con.Name = "Lbl_UNIT1_Con"
        Me.Lbl_UNIT1_Con.Size = New System.Drawing.Size(90, 22)
        Me.Lbl_UNIT1_Con.TabIndex = 69
        Me.Lbl_UNIT1_Con.Text = "UNIT1_C"
        '
        'Lbl_UNIT2b_Con
        '
        Me.Lbl_UNIT2b_Con.Location = New System.Drawing.Point(576, 269)
        Me.Lbl_UNIT2b_Con.Name = "Lbl_UNIT2b_Con"
        Me.Lbl_UNIT2b_Con.Size = New System.Drawing.Size(90, 22)
        Me.Lbl_UNIT2b_Con.TabIndex = 68
        Me.Lbl_UNIT2b_Con.Text = "UNIT2b_C"
        '
        'pbx_munit7a_c
        '
        Me.pbx_munit7a_c.Image = CType(resources.GetObject("pbx_munit7a_c.Image"), System.Drawing.Image)
        Me.pbx_munit7a_c.Location = New System.Drawing.Point(448, 491)
        Me.pbx_munit7a_c.Name = "pbx_munit7a_c"
        Me.pbx_munit7a_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit7a_c.TabIndex = 65
        Me.pbx_munit7a_c.TabStop = False
        '
        'munits
        '
        Me.munits.BackColor = System.Drawing.Color.White
        Me.munits.Controls.Add(Me.Lbl_UNIT8_Con)
        Me.munits.Controls.Add(Me.pbx_munit8_c)
        Me.munits.Controls.Add(Me.Lbl_UNIT_t1)
        Me.munits.Controls.Add(Me.Lbl_UNIT_kw)
        Me.munits.Controls.Add(Me.fra_wtw_2)
        Me.munits.Controls.Add(Me.fra_wtw_1)
        Me.munits.Controls.Add(Me.pbx_heatpump2)
        Me.munits.Controls.Add(Me.Lbl_UNIT7b_Con)
        Me.munits.Controls.Add(Me.pbx_munit7b_c)
        Me.munits.Controls.Add(Me.pbx_munit2a_c)
        Me.munits.Controls.Add(Me.Lbl_UNIT2a_Con)
        Me.munits.Controls.Add(Me.pbx_plus)
        Me.munits.Controls.Add(Me.pbx_min)
        Me.munits.Controls.Add(Me.fra_room)
        Me.munits.Controls.Add(Me.lbl_e_input2)
        Me.munits.Controls.Add(Me.heatexchange)
        Me.munits.Controls.Add(Me.pbx_heatpump)
        Me.munits.Controls.Add(Me.fra_unit7a)
        Me.munits.Controls.Add(Me.fra_unit2a)
        Me.munits.Controls.Add(Me.fra_unit6b)
        Me.munits.Controls.Add(Me.fra_unit1b)
        Me.munits.Controls.Add(Me.warmtepomp_2)
        Me.munits.Controls.Add(Me.lbl_e_input)
        Me.munits.Controls.Add(Me.fra_unit5_kw)
        Me.munits.Controls.Add(Me.fra_unit4_kw)
        Me.munits.Controls.Add(Me.fra_unit3_kw)
        Me.munits.Controls.Add(Me.Btn_print_screen)
        Me.munits.Controls.Add(Me.mbuitenunit)
        Me.munits.Controls.Add(Me.warmtewiel_b)
        Me.munits.Controls.Add(Me.warmtewiel_a)
        Me.munits.Controls.Add(Me.lbl_v_terug)
        Me.munits.Controls.Add(Me.kantherm_b)
        Me.munits.Controls.Add(Me.fra_unit7b)
        Me.munits.Controls.Add(Me.fra_qm_toev)
        Me.munits.Controls.Add(Me.fra_unit8)
        Me.munits.Controls.Add(Me.fra_unit1a)
        Me.munits.Controls.Add(Me.fra_unit5)
        Me.munits.Controls.Add(Me.fra_unit4)
        Me.munits.Controls.Add(Me.fra_unit3)
        Me.munits.Controls.Add(Me.fra_unit2b)
        Me.munits.Controls.Add(Me.fra_wtw_a)
        Me.munits.Controls.Add(Me.Lbl_UNIT1_Con)
        Me.munits.Controls.Add(Me.Lbl_UNIT2b_Con)
        Me.munits.Controls.Add(Me.pbx_munit7a_c)
        Me.munits.Controls.Add(Me.pbx_munit5_c)
        Me.munits.Controls.Add(Me.Lbl_UNIT3_Con)
        Me.munits.Controls.Add(Me.GroupBox2)
        Me.munits.Controls.Add(Me.fra_wtw_T)
        Me.munits.Controls.Add(Me.hsb_kleppen)
        Me.munits.Controls.Add(Me.lbl_klep_servo)
        Me.munits.Controls.Add(Me.GroupBox5)
        Me.munits.Controls.Add(Me.kleppen_3)
        Me.munits.Controls.Add(Me.GroupBox3)
        Me.munits.Controls.Add(Me.kleppen_2)
        Me.munits.Controls.Add(Me.kleppen_1)
        Me.munits.Controls.Add(Me.Lbl_UNITs_Con)
        Me.munits.Controls.Add(Me.pbx_munit4_c)
        Me.munits.Controls.Add(Me.pbx_munit3_c)
        Me.munits.Controls.Add(Me.pbx_munit2b_c)
        Me.munits.Controls.Add(Me.pbx_munit1_c)
        Me.munits.Controls.Add(Me.Lbl_UNIT7a_Con)
        Me.munits.Controls.Add(Me.munit6a)
        Me.munits.Controls.Add(Me.Lbl_UNIT5_Con)
        Me.munits.Controls.Add(Me.Lbl_UNIT4_Con)
        Me.munits.Controls.Add(Me.munit5)
        Me.munits.Controls.Add(Me.munit4)
        Me.munits.Controls.Add(Me.munit3)
        Me.munits.Controls.Add(Me.mpomp)
        Me.munits.Controls.Add(Me.mwarmtewiel)
        Me.munits.Controls.Add(Me.mverwarmen)
        Me.munits.Controls.Add(Me.mkoelen)
        Me.munits.Controls.Add(Me.mbevochtigen)
        Me.munits.Controls.Add(Me.kantherm_a)
        Me.munits.Controls.Add(Me.mcondens_a)
        Me.munits.Controls.Add(Me.mcondens_b)
        Me.munits.Controls.Add(Me.mcondens_c)
        Me.munits.Controls.Add(Me.pbx_kantherm)
        Me.munits.Controls.Add(Me.pbx_k_wtw)
        Me.munits.Controls.Add(Me.warmtepomp)
        Me.munits.Controls.Add(Me.mventilator)
        Me.munits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.munits.Location = New System.Drawing.Point(0, 0)
        Me.munits.Name = "munits"
        Me.munits.Size = New System.Drawing.Size(1464, 752)
        Me.munits.TabIndex = 33
        Me.munits.TabStop = False
        Me.munits.Text = "1 kg lucht"
        '
        'Lbl_UNIT8_Con
        '
        Me.Lbl_UNIT8_Con.Location = New System.Drawing.Point(76, 562)
        Me.Lbl_UNIT8_Con.Name = "Lbl_UNIT8_Con"
        Me.Lbl_UNIT8_Con.Size = New System.Drawing.Size(88, 22)
        Me.Lbl_UNIT8_Con.TabIndex = 137
        Me.Lbl_UNIT8_Con.Text = "Lbl_UNIT8_Con"
        '
        'pbx_munit8_c
        '
        Me.pbx_munit8_c.Image = CType(resources.GetObject("pbx_munit8_c.Image"), System.Drawing.Image)
        Me.pbx_munit8_c.Location = New System.Drawing.Point(90, 514)
        Me.pbx_munit8_c.Name = "pbx_munit8_c"
        Me.pbx_munit8_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit8_c.TabIndex = 136
        Me.pbx_munit8_c.TabStop = False
        '
        'Lbl_UNIT_t1
        '
        Me.Lbl_UNIT_t1.Location = New System.Drawing.Point(243, 23)
        Me.Lbl_UNIT_t1.Name = "Lbl_UNIT_t1"
        Me.Lbl_UNIT_t1.Size = New System.Drawing.Size(288, 22)
        Me.Lbl_UNIT_t1.TabIndex = 132
        Me.Lbl_UNIT_t1.Text = "Lbl_UNIT_t1"
        '
        'Lbl_UNIT_kw
        '
        Me.Lbl_UNIT_kw.Location = New System.Drawing.Point(128, 23)
        Me.Lbl_UNIT_kw.Name = "Lbl_UNIT_kw"
        Me.Lbl_UNIT_kw.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_UNIT_kw.TabIndex = 131
        Me.Lbl_UNIT_kw.Text = "Lbl_UNIT_kw"
        '
        'fra_wtw_2
        '
        Me.fra_wtw_2.Controls.Add(Me.hsb_wtw_2)
        Me.fra_wtw_2.Location = New System.Drawing.Point(1024, 549)
        Me.fra_wtw_2.Name = "fra_wtw_2"
        Me.fra_wtw_2.Size = New System.Drawing.Size(112, 58)
        Me.fra_wtw_2.TabIndex = 129
        Me.fra_wtw_2.TabStop = False
        Me.fra_wtw_2.Text = "rendement_wtw_2"
        '
        'hsb_wtw_2
        '
        Me.hsb_wtw_2.LargeChange = 1
        Me.hsb_wtw_2.Location = New System.Drawing.Point(8, 23)
        Me.hsb_wtw_2.Name = "hsb_wtw_2"
        Me.hsb_wtw_2.Size = New System.Drawing.Size(96, 16)
        Me.hsb_wtw_2.TabIndex = 0
        Me.hsb_wtw_2.Value = 95
        '
        'fra_wtw_1
        '
        Me.fra_wtw_1.Controls.Add(Me.hsb_wtw_1)
        Me.fra_wtw_1.Location = New System.Drawing.Point(1036, 455)
        Me.fra_wtw_1.Name = "fra_wtw_1"
        Me.fra_wtw_1.Size = New System.Drawing.Size(112, 58)
        Me.fra_wtw_1.TabIndex = 128
        Me.fra_wtw_1.TabStop = False
        Me.fra_wtw_1.Text = "rendement_wtw_1"
        '
        'hsb_wtw_1
        '
        Me.hsb_wtw_1.LargeChange = 1
        Me.hsb_wtw_1.Location = New System.Drawing.Point(8, 22)
        Me.hsb_wtw_1.Name = "hsb_wtw_1"
        Me.hsb_wtw_1.Size = New System.Drawing.Size(96, 16)
        Me.hsb_wtw_1.TabIndex = 0
        Me.hsb_wtw_1.Value = 95
        '
        'pbx_heatpump2
        '
        Me.pbx_heatpump2.Image = CType(resources.GetObject("pbx_heatpump2.Image"), System.Drawing.Image)
        Me.pbx_heatpump2.Location = New System.Drawing.Point(832, 514)
        Me.pbx_heatpump2.Name = "pbx_heatpump2"
        Me.pbx_heatpump2.Size = New System.Drawing.Size(51, 48)
        Me.pbx_heatpump2.TabIndex = 127
        Me.pbx_heatpump2.TabStop = False
        '
        'Lbl_UNIT7b_Con
        '
        Me.Lbl_UNIT7b_Con.Location = New System.Drawing.Point(282, 549)
        Me.Lbl_UNIT7b_Con.Name = "Lbl_UNIT7b_Con"
        Me.Lbl_UNIT7b_Con.Size = New System.Drawing.Size(88, 20)
        Me.Lbl_UNIT7b_Con.TabIndex = 126
        Me.Lbl_UNIT7b_Con.Text = "UNIT7b_Con"
        '
        'pbx_munit7b_c
        '
        Me.pbx_munit7b_c.Image = CType(resources.GetObject("pbx_munit7b_c.Image"), System.Drawing.Image)
        Me.pbx_munit7b_c.Location = New System.Drawing.Point(282, 478)
        Me.pbx_munit7b_c.Name = "pbx_munit7b_c"
        Me.pbx_munit7b_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit7b_c.TabIndex = 125
        Me.pbx_munit7b_c.TabStop = False
        '
        'pbx_munit2a_c
        '
        Me.pbx_munit2a_c.Image = CType(resources.GetObject("pbx_munit2a_c.Image"), System.Drawing.Image)
        Me.pbx_munit2a_c.Location = New System.Drawing.Point(500, 222)
        Me.pbx_munit2a_c.Name = "pbx_munit2a_c"
        Me.pbx_munit2a_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit2a_c.TabIndex = 122
        Me.pbx_munit2a_c.TabStop = False
        '
        'Lbl_UNIT2a_Con
        '
        Me.Lbl_UNIT2a_Con.Location = New System.Drawing.Point(500, 269)
        Me.Lbl_UNIT2a_Con.Name = "Lbl_UNIT2a_Con"
        Me.Lbl_UNIT2a_Con.Size = New System.Drawing.Size(90, 23)
        Me.Lbl_UNIT2a_Con.TabIndex = 121
        Me.Lbl_UNIT2a_Con.Text = "UNIT2a_Con"
        '
        'pbx_plus
        '
        Me.pbx_plus.Image = CType(resources.GetObject("pbx_plus.Image"), System.Drawing.Image)
        Me.pbx_plus.Location = New System.Drawing.Point(1341, 515)
        Me.pbx_plus.Name = "pbx_plus"
        Me.pbx_plus.Size = New System.Drawing.Size(26, 23)
        Me.pbx_plus.TabIndex = 119
        Me.pbx_plus.TabStop = False
        '
        'pbx_min
        '
        Me.pbx_min.Image = CType(resources.GetObject("pbx_min.Image"), System.Drawing.Image)
        Me.pbx_min.Location = New System.Drawing.Point(1376, 538)
        Me.pbx_min.Name = "pbx_min"
        Me.pbx_min.Size = New System.Drawing.Size(26, 23)
        Me.pbx_min.TabIndex = 118
        Me.pbx_min.TabStop = False
        '
        'fra_room
        '
        Me.fra_room.BackColor = System.Drawing.Color.Cyan
        Me.fra_room.Location = New System.Drawing.Point(1088, 362)
        Me.fra_room.Name = "fra_room"
        Me.fra_room.Size = New System.Drawing.Size(144, 103)
        Me.fra_room.TabIndex = 117
        Me.fra_room.TabStop = False
        Me.fra_room.Text = "Room"
        '
        'lbl_e_input2
        '
        Me.lbl_e_input2.Location = New System.Drawing.Point(76, 608)
        Me.lbl_e_input2.Name = "lbl_e_input2"
        Me.lbl_e_input2.Size = New System.Drawing.Size(192, 20)
        Me.lbl_e_input2.TabIndex = 114
        Me.lbl_e_input2.Text = "e_input2"
        '
        'heatexchange
        '
        Me.heatexchange.ErrorImage = CType(resources.GetObject("heatexchange.ErrorImage"), System.Drawing.Image)
        Me.heatexchange.Image = CType(resources.GetObject("heatexchange.Image"), System.Drawing.Image)
        Me.heatexchange.Location = New System.Drawing.Point(206, 538)
        Me.heatexchange.Name = "heatexchange"
        Me.heatexchange.Size = New System.Drawing.Size(64, 117)
        Me.heatexchange.TabIndex = 108
        Me.heatexchange.TabStop = False
        '
        'pbx_heatpump
        '
        Me.pbx_heatpump.Image = CType(resources.GetObject("pbx_heatpump.Image"), System.Drawing.Image)
        Me.pbx_heatpump.Location = New System.Drawing.Point(590, 328)
        Me.pbx_heatpump.Name = "pbx_heatpump"
        Me.pbx_heatpump.Size = New System.Drawing.Size(51, 48)
        Me.pbx_heatpump.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_heatpump.TabIndex = 107
        Me.pbx_heatpump.TabStop = False
        '
        'fra_unit7a
        '
        Me.fra_unit7a.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit7a.Controls.Add(Me.Lbl_UNIT7a_ld)
        Me.fra_unit7a.Controls.Add(Me.Lbl_UNIT7a_ekj)
        Me.fra_unit7a.Controls.Add(Me.Lbl_UNIT7a_abs)
        Me.fra_unit7a.Controls.Add(Me.Lbl_UNIT7a_rv)
        Me.fra_unit7a.Controls.Add(Me.Lbl_UNIT7a_T)
        Me.fra_unit7a.Location = New System.Drawing.Point(358, 338)
        Me.fra_unit7a.Name = "fra_unit7a"
        Me.fra_unit7a.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit7a.TabIndex = 105
        Me.fra_unit7a.TabStop = False
        '
        'Lbl_UNIT7a_ld
        '
        Me.Lbl_UNIT7a_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT7a_ld.Name = "Lbl_UNIT7a_ld"
        Me.Lbl_UNIT7a_ld.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT7a_ld.TabIndex = 4
        Me.Lbl_UNIT7a_ld.Text = "UNIT7a_ld"
        '
        'Lbl_UNIT7a_ekj
        '
        Me.Lbl_UNIT7a_ekj.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_UNIT7a_ekj.Name = "Lbl_UNIT7a_ekj"
        Me.Lbl_UNIT7a_ekj.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7a_ekj.TabIndex = 3
        Me.Lbl_UNIT7a_ekj.Text = "UNIT7a_ekj"
        '
        'Lbl_UNIT7a_abs
        '
        Me.Lbl_UNIT7a_abs.Location = New System.Drawing.Point(2, 60)
        Me.Lbl_UNIT7a_abs.Name = "Lbl_UNIT7a_abs"
        Me.Lbl_UNIT7a_abs.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7a_abs.TabIndex = 2
        Me.Lbl_UNIT7a_abs.Text = "UNIT7a_abs"
        '
        'Lbl_UNIT7a_rv
        '
        Me.Lbl_UNIT7a_rv.Location = New System.Drawing.Point(2, 38)
        Me.Lbl_UNIT7a_rv.Name = "Lbl_UNIT7a_rv"
        Me.Lbl_UNIT7a_rv.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7a_rv.TabIndex = 1
        Me.Lbl_UNIT7a_rv.Text = "UNIT7a_rv"
        '
        'Lbl_UNIT7a_T
        '
        Me.Lbl_UNIT7a_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT7a_T.Name = "Lbl_UNIT7a_T"
        Me.Lbl_UNIT7a_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7a_T.TabIndex = 0
        Me.Lbl_UNIT7a_T.Text = "UNIT7a_T"
        '
        'fra_unit2a
        '
        Me.fra_unit2a.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit2a.Controls.Add(Me.Lbl_UNIT2a_ld)
        Me.fra_unit2a.Controls.Add(Me.Lbl_UNIT2a_ekj)
        Me.fra_unit2a.Controls.Add(Me.Lbl_UNIT2a_abs)
        Me.fra_unit2a.Controls.Add(Me.Lbl_UNIT2a_rv)
        Me.fra_unit2a.Controls.Add(Me.Lbl_UNIT2a_T)
        Me.fra_unit2a.Location = New System.Drawing.Point(490, 82)
        Me.fra_unit2a.Name = "fra_unit2a"
        Me.fra_unit2a.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit2a.TabIndex = 104
        Me.fra_unit2a.TabStop = False
        '
        'Lbl_UNIT2a_ld
        '
        Me.Lbl_UNIT2a_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT2a_ld.Name = "Lbl_UNIT2a_ld"
        Me.Lbl_UNIT2a_ld.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT2a_ld.TabIndex = 4
        Me.Lbl_UNIT2a_ld.Text = "UNIT2a_ld"
        '
        'Lbl_UNIT2a_ekj
        '
        Me.Lbl_UNIT2a_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT2a_ekj.Name = "Lbl_UNIT2a_ekj"
        Me.Lbl_UNIT2a_ekj.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT2a_ekj.TabIndex = 3
        Me.Lbl_UNIT2a_ekj.Text = "UNIT2a_ekj"
        '
        'Lbl_UNIT2a_abs
        '
        Me.Lbl_UNIT2a_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT2a_abs.Name = "Lbl_UNIT2a_abs"
        Me.Lbl_UNIT2a_abs.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT2a_abs.TabIndex = 2
        Me.Lbl_UNIT2a_abs.Text = "UNIT2a_abs"
        '
        'Lbl_UNIT2a_rv
        '
        Me.Lbl_UNIT2a_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT2a_rv.Name = "Lbl_UNIT2a_rv"
        Me.Lbl_UNIT2a_rv.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT2a_rv.TabIndex = 1
        Me.Lbl_UNIT2a_rv.Text = "UNIT2a_rv"
        '
        'Lbl_UNIT2a_T
        '
        Me.Lbl_UNIT2a_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT2a_T.Name = "Lbl_UNIT2a_T"
        Me.Lbl_UNIT2a_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT2a_T.TabIndex = 0
        Me.Lbl_UNIT2a_T.Text = "UNIT2a_T"
        '
        'fra_unit6b
        '
        Me.fra_unit6b.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit6b.Controls.Add(Me.Lbl_UNIT6b_ld)
        Me.fra_unit6b.Controls.Add(Me.Lbl_UNIT6b_ekj)
        Me.fra_unit6b.Controls.Add(Me.Lbl_UNIT6b_abs)
        Me.fra_unit6b.Controls.Add(Me.Lbl_UNIT6b_rv)
        Me.fra_unit6b.Controls.Add(Me.Lbl_UNIT6b_T)
        Me.fra_unit6b.Location = New System.Drawing.Point(525, 351)
        Me.fra_unit6b.Name = "fra_unit6b"
        Me.fra_unit6b.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit6b.TabIndex = 103
        Me.fra_unit6b.TabStop = False
        '
        'Lbl_UNIT6b_ld
        '
        Me.Lbl_UNIT6b_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT6b_ld.Name = "Lbl_UNIT6b_ld"
        Me.Lbl_UNIT6b_ld.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT6b_ld.TabIndex = 4
        Me.Lbl_UNIT6b_ld.Text = "UNIT6b_ld"
        '
        'Lbl_UNIT6b_ekj
        '
        Me.Lbl_UNIT6b_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT6b_ekj.Name = "Lbl_UNIT6b_ekj"
        Me.Lbl_UNIT6b_ekj.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT6b_ekj.TabIndex = 3
        Me.Lbl_UNIT6b_ekj.Text = "UNIT6b_ekj"
        '
        'Lbl_UNIT6b_abs
        '
        Me.Lbl_UNIT6b_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT6b_abs.Name = "Lbl_UNIT6b_abs"
        Me.Lbl_UNIT6b_abs.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT6b_abs.TabIndex = 2
        Me.Lbl_UNIT6b_abs.Text = "UNIT6b_abs"
        '
        'Lbl_UNIT6b_rv
        '
        Me.Lbl_UNIT6b_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT6b_rv.Name = "Lbl_UNIT6b_rv"
        Me.Lbl_UNIT6b_rv.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT6b_rv.TabIndex = 1
        Me.Lbl_UNIT6b_rv.Text = "UNIT6b_rv"
        '
        'Lbl_UNIT6b_T
        '
        Me.Lbl_UNIT6b_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT6b_T.Name = "Lbl_UNIT6b_T"
        Me.Lbl_UNIT6b_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT6b_T.TabIndex = 0
        Me.Lbl_UNIT6b_T.Text = "UNIT6b_T"
        '
        'fra_unit1b
        '
        Me.fra_unit1b.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit1b.Controls.Add(Me.Lbl_UNIT1b_ekj)
        Me.fra_unit1b.Controls.Add(Me.Lbl_UNIT1b_abs)
        Me.fra_unit1b.Controls.Add(Me.Lbl_UNIT1b_rv)
        Me.fra_unit1b.Controls.Add(Me.Lbl_UNIT1b_T)
        Me.fra_unit1b.Location = New System.Drawing.Point(358, 69)
        Me.fra_unit1b.Name = "fra_unit1b"
        Me.fra_unit1b.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit1b.TabIndex = 102
        Me.fra_unit1b.TabStop = False
        '
        'Lbl_UNIT1b_ekj
        '
        Me.Lbl_UNIT1b_ekj.Location = New System.Drawing.Point(2, 117)
        Me.Lbl_UNIT1b_ekj.Name = "Lbl_UNIT1b_ekj"
        Me.Lbl_UNIT1b_ekj.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT1b_ekj.TabIndex = 3
        Me.Lbl_UNIT1b_ekj.Text = "UNIT1b_ekj"
        '
        'Lbl_UNIT1b_abs
        '
        Me.Lbl_UNIT1b_abs.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT1b_abs.Name = "Lbl_UNIT1b_abs"
        Me.Lbl_UNIT1b_abs.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT1b_abs.TabIndex = 2
        Me.Lbl_UNIT1b_abs.Text = "UNIT1b_abs"
        '
        'Lbl_UNIT1b_rv
        '
        Me.Lbl_UNIT1b_rv.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT1b_rv.Name = "Lbl_UNIT1b_rv"
        Me.Lbl_UNIT1b_rv.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT1b_rv.TabIndex = 1
        Me.Lbl_UNIT1b_rv.Text = "UNIT1b_rv"
        '
        'Lbl_UNIT1b_T
        '
        Me.Lbl_UNIT1b_T.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT1b_T.Name = "Lbl_UNIT1b_T"
        Me.Lbl_UNIT1b_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT1b_T.TabIndex = 0
        Me.Lbl_UNIT1b_T.Text = "UNIT1b_T"
        '
        'warmtepomp_2
        '
        Me.warmtepomp_2.Image = CType(resources.GetObject("warmtepomp_2.Image"), System.Drawing.Image)
        Me.warmtepomp_2.Location = New System.Drawing.Point(946, 468)
        Me.warmtepomp_2.Name = "warmtepomp_2"
        Me.warmtepomp_2.Size = New System.Drawing.Size(51, 128)
        Me.warmtepomp_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.warmtepomp_2.TabIndex = 101
        Me.warmtepomp_2.TabStop = False
        '
        'lbl_e_input
        '
        Me.lbl_e_input.Location = New System.Drawing.Point(512, 305)
        Me.lbl_e_input.Name = "lbl_e_input"
        Me.lbl_e_input.Size = New System.Drawing.Size(178, 23)
        Me.lbl_e_input.TabIndex = 98
        Me.lbl_e_input.Text = "< e_input"
        '
        'fra_unit5_kw
        '
        Me.fra_unit5_kw.Controls.Add(Me.lbl_unit5_e_input)
        Me.fra_unit5_kw.Controls.Add(Me.lbl_unit5_condensor)
        Me.fra_unit5_kw.Controls.Add(Me.lbl_unit5_verdamper)
        Me.fra_unit5_kw.Location = New System.Drawing.Point(1126, 3)
        Me.fra_unit5_kw.Name = "fra_unit5_kw"
        Me.fra_unit5_kw.Size = New System.Drawing.Size(231, 69)
        Me.fra_unit5_kw.TabIndex = 95
        Me.fra_unit5_kw.TabStop = False
        Me.fra_unit5_kw.Text = "Evaporator    Condensor"
        '
        'lbl_unit5_e_input
        '
        Me.lbl_unit5_e_input.Location = New System.Drawing.Point(26, 48)
        Me.lbl_unit5_e_input.Name = "lbl_unit5_e_input"
        Me.lbl_unit5_e_input.Size = New System.Drawing.Size(153, 20)
        Me.lbl_unit5_e_input.TabIndex = 2
        Me.lbl_unit5_e_input.Text = "unit5_e_input"
        '
        'lbl_unit5_condensor
        '
        Me.lbl_unit5_condensor.Location = New System.Drawing.Point(116, 20)
        Me.lbl_unit5_condensor.Name = "lbl_unit5_condensor"
        Me.lbl_unit5_condensor.Size = New System.Drawing.Size(104, 22)
        Me.lbl_unit5_condensor.TabIndex = 1
        Me.lbl_unit5_condensor.Text = "unit4_condensor"
        '
        'lbl_unit5_verdamper
        '
        Me.lbl_unit5_verdamper.Location = New System.Drawing.Point(14, 20)
        Me.lbl_unit5_verdamper.Name = "lbl_unit5_verdamper"
        Me.lbl_unit5_verdamper.Size = New System.Drawing.Size(102, 22)
        Me.lbl_unit5_verdamper.TabIndex = 0
        Me.lbl_unit5_verdamper.Text = "unit5_verdamper"
        '
        'fra_unit4_kw
        '
        Me.fra_unit4_kw.Controls.Add(Me.lbl_unit4_e_input)
        Me.fra_unit4_kw.Controls.Add(Me.lbl_unit4_condensor)
        Me.fra_unit4_kw.Controls.Add(Me.lbl_unit4_verdamper)
        Me.fra_unit4_kw.Location = New System.Drawing.Point(884, 3)
        Me.fra_unit4_kw.Name = "fra_unit4_kw"
        Me.fra_unit4_kw.Size = New System.Drawing.Size(231, 69)
        Me.fra_unit4_kw.TabIndex = 94
        Me.fra_unit4_kw.TabStop = False
        Me.fra_unit4_kw.Text = "Evaporator    Condensor"
        '
        'lbl_unit4_e_input
        '
        Me.lbl_unit4_e_input.Location = New System.Drawing.Point(26, 48)
        Me.lbl_unit4_e_input.Name = "lbl_unit4_e_input"
        Me.lbl_unit4_e_input.Size = New System.Drawing.Size(153, 20)
        Me.lbl_unit4_e_input.TabIndex = 2
        Me.lbl_unit4_e_input.Text = "unit4_e_input"
        '
        'lbl_unit4_condensor
        '
        Me.lbl_unit4_condensor.Location = New System.Drawing.Point(116, 20)
        Me.lbl_unit4_condensor.Name = "lbl_unit4_condensor"
        Me.lbl_unit4_condensor.Size = New System.Drawing.Size(104, 22)
        Me.lbl_unit4_condensor.TabIndex = 1
        Me.lbl_unit4_condensor.Text = "unit4_condensor"
        '
        'lbl_unit4_verdamper
        '
        Me.lbl_unit4_verdamper.Location = New System.Drawing.Point(14, 20)
        Me.lbl_unit4_verdamper.Name = "lbl_unit4_verdamper"
        Me.lbl_unit4_verdamper.Size = New System.Drawing.Size(102, 22)
        Me.lbl_unit4_verdamper.TabIndex = 0
        Me.lbl_unit4_verdamper.Text = "unit4_verdamper"
        '
        'fra_unit3_kw
        '
        Me.fra_unit3_kw.Controls.Add(Me.lbl_unit3_e_input)
        Me.fra_unit3_kw.Controls.Add(Me.lbl_unit3_condensor)
        Me.fra_unit3_kw.Controls.Add(Me.lbl_unit3_verdamper)
        Me.fra_unit3_kw.Location = New System.Drawing.Point(640, 3)
        Me.fra_unit3_kw.Name = "fra_unit3_kw"
        Me.fra_unit3_kw.Size = New System.Drawing.Size(234, 78)
        Me.fra_unit3_kw.TabIndex = 93
        Me.fra_unit3_kw.TabStop = False
        Me.fra_unit3_kw.Text = "Evaporator    Condensor"
        '
        'lbl_unit3_e_input
        '
        Me.lbl_unit3_e_input.Location = New System.Drawing.Point(16, 48)
        Me.lbl_unit3_e_input.Name = "lbl_unit3_e_input"
        Me.lbl_unit3_e_input.Size = New System.Drawing.Size(154, 20)
        Me.lbl_unit3_e_input.TabIndex = 100
        Me.lbl_unit3_e_input.Text = "unit3_e_input"
        '
        'lbl_unit3_condensor
        '
        Me.lbl_unit3_condensor.Location = New System.Drawing.Point(116, 20)
        Me.lbl_unit3_condensor.Name = "lbl_unit3_condensor"
        Me.lbl_unit3_condensor.Size = New System.Drawing.Size(104, 22)
        Me.lbl_unit3_condensor.TabIndex = 95
        Me.lbl_unit3_condensor.Text = "UNIT3_Condensor"
        '
        'lbl_unit3_verdamper
        '
        Me.lbl_unit3_verdamper.Location = New System.Drawing.Point(14, 20)
        Me.lbl_unit3_verdamper.Name = "lbl_unit3_verdamper"
        Me.lbl_unit3_verdamper.Size = New System.Drawing.Size(102, 25)
        Me.lbl_unit3_verdamper.TabIndex = 94
        Me.lbl_unit3_verdamper.Text = "UNIT3_Verdamper"
        '
        'Btn_print_screen
        '
        Me.Btn_print_screen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_print_screen.Location = New System.Drawing.Point(1320, 706)
        Me.Btn_print_screen.Name = "Btn_print_screen"
        Me.Btn_print_screen.Size = New System.Drawing.Size(128, 35)
        Me.Btn_print_screen.TabIndex = 91
        Me.Btn_print_screen.Text = "Print Screen"
        '
        'mbuitenunit
        '
        Me.mbuitenunit.BackColor = System.Drawing.Color.Cyan
        Me.mbuitenunit.Controls.Add(Me.lbl_MBUNIT_ekj)
        Me.mbuitenunit.Controls.Add(Me.lbl_qm_buit)
        Me.mbuitenunit.Controls.Add(Me.lbl_qm_buit_m3)
        Me.mbuitenunit.Controls.Add(Me.lbl_qm_buit_m3_h)
        Me.mbuitenunit.Controls.Add(Me.hsb_mb_ld)
        Me.mbuitenunit.Controls.Add(Me.lbl_mbUNIT_ld)
        Me.mbuitenunit.Controls.Add(Me.lbl_mbUNIT_hoogte)
        Me.mbuitenunit.Controls.Add(Me.hsb_mb_rv)
        Me.mbuitenunit.Controls.Add(Me.lbl_mbUNIT_abs)
        Me.mbuitenunit.Controls.Add(Me.lbl_mbUNIT_rv)
        Me.mbuitenunit.Controls.Add(Me.hsb_mb_t)
        Me.mbuitenunit.Controls.Add(Me.lbl_mbUNIT_TEMP)
        Me.mbuitenunit.Location = New System.Drawing.Point(3, 23)
        Me.mbuitenunit.Name = "mbuitenunit"
        Me.mbuitenunit.Size = New System.Drawing.Size(132, 322)
        Me.mbuitenunit.TabIndex = 90
        Me.mbuitenunit.TabStop = False
        Me.mbuitenunit.Text = "buitenlucht"
        '
        'lbl_MBUNIT_ekj
        '
        Me.lbl_MBUNIT_ekj.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_MBUNIT_ekj.Location = New System.Drawing.Point(3, 239)
        Me.lbl_MBUNIT_ekj.Name = "lbl_MBUNIT_ekj"
        Me.lbl_MBUNIT_ekj.Size = New System.Drawing.Size(126, 20)
        Me.lbl_MBUNIT_ekj.TabIndex = 12
        Me.lbl_MBUNIT_ekj.Text = "mbuNIT_ekj"
        '
        'lbl_qm_buit
        '
        Me.lbl_qm_buit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_qm_buit.Location = New System.Drawing.Point(3, 259)
        Me.lbl_qm_buit.Name = "lbl_qm_buit"
        Me.lbl_qm_buit.Size = New System.Drawing.Size(126, 20)
        Me.lbl_qm_buit.TabIndex = 11
        Me.lbl_qm_buit.Text = "qm_buit"
        '
        'lbl_qm_buit_m3
        '
        Me.lbl_qm_buit_m3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_qm_buit_m3.Location = New System.Drawing.Point(3, 279)
        Me.lbl_qm_buit_m3.Name = "lbl_qm_buit_m3"
        Me.lbl_qm_buit_m3.Size = New System.Drawing.Size(126, 20)
        Me.lbl_qm_buit_m3.TabIndex = 10
        Me.lbl_qm_buit_m3.Text = "qm_buit_m3"
        '
        'lbl_qm_buit_m3_h
        '
        Me.lbl_qm_buit_m3_h.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_qm_buit_m3_h.Location = New System.Drawing.Point(3, 299)
        Me.lbl_qm_buit_m3_h.Name = "lbl_qm_buit_m3_h"
        Me.lbl_qm_buit_m3_h.Size = New System.Drawing.Size(126, 20)
        Me.lbl_qm_buit_m3_h.TabIndex = 9
        Me.lbl_qm_buit_m3_h.Text = "buit_m3_h"
        '
        'hsb_mb_ld
        '
        Me.hsb_mb_ld.Dock = System.Windows.Forms.DockStyle.Top
        Me.hsb_mb_ld.LargeChange = 1
        Me.hsb_mb_ld.Location = New System.Drawing.Point(3, 154)
        Me.hsb_mb_ld.Maximum = 2534
        Me.hsb_mb_ld.Minimum = -355
        Me.hsb_mb_ld.Name = "hsb_mb_ld"
        Me.hsb_mb_ld.Size = New System.Drawing.Size(126, 16)
        Me.hsb_mb_ld.TabIndex = 8
        '
        'lbl_mbUNIT_ld
        '
        Me.lbl_mbUNIT_ld.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_mbUNIT_ld.Location = New System.Drawing.Point(3, 134)
        Me.lbl_mbUNIT_ld.Name = "lbl_mbUNIT_ld"
        Me.lbl_mbUNIT_ld.Size = New System.Drawing.Size(126, 20)
        Me.lbl_mbUNIT_ld.TabIndex = 7
        Me.lbl_mbUNIT_ld.Text = "UNIT_ld"
        '
        'lbl_mbUNIT_hoogte
        '
        Me.lbl_mbUNIT_hoogte.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_mbUNIT_hoogte.Location = New System.Drawing.Point(3, 114)
        Me.lbl_mbUNIT_hoogte.Name = "lbl_mbUNIT_hoogte"
        Me.lbl_mbUNIT_hoogte.Size = New System.Drawing.Size(126, 20)
        Me.lbl_mbUNIT_hoogte.TabIndex = 6
        Me.lbl_mbUNIT_hoogte.Text = "hoogte"
        '
        'hsb_mb_rv
        '
        Me.hsb_mb_rv.Dock = System.Windows.Forms.DockStyle.Top
        Me.hsb_mb_rv.LargeChange = 1
        Me.hsb_mb_rv.Location = New System.Drawing.Point(3, 98)
        Me.hsb_mb_rv.Maximum = 60
        Me.hsb_mb_rv.Minimum = 40
        Me.hsb_mb_rv.Name = "hsb_mb_rv"
        Me.hsb_mb_rv.Size = New System.Drawing.Size(126, 16)
        Me.hsb_mb_rv.TabIndex = 5
        Me.hsb_mb_rv.Value = 50
        '
        'lbl_mbUNIT_abs
        '
        Me.lbl_mbUNIT_abs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_mbUNIT_abs.Location = New System.Drawing.Point(3, 78)
        Me.lbl_mbUNIT_abs.Name = "lbl_mbUNIT_abs"
        Me.lbl_mbUNIT_abs.Size = New System.Drawing.Size(126, 20)
        Me.lbl_mbUNIT_abs.TabIndex = 3
        Me.lbl_mbUNIT_abs.Text = "_abs"
        '
        'lbl_mbUNIT_rv
        '
        Me.lbl_mbUNIT_rv.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_mbUNIT_rv.Location = New System.Drawing.Point(3, 58)
        Me.lbl_mbUNIT_rv.Name = "lbl_mbUNIT_rv"
        Me.lbl_mbUNIT_rv.Size = New System.Drawing.Size(126, 20)
        Me.lbl_mbUNIT_rv.TabIndex = 2
        Me.lbl_mbUNIT_rv.Text = "UNIT_rv"
        '
        'hsb_mb_t
        '
        Me.hsb_mb_t.Dock = System.Windows.Forms.DockStyle.Top
        Me.hsb_mb_t.LargeChange = 1
        Me.hsb_mb_t.Location = New System.Drawing.Point(3, 42)
        Me.hsb_mb_t.Maximum = 150
        Me.hsb_mb_t.Minimum = 100
        Me.hsb_mb_t.Name = "hsb_mb_t"
        Me.hsb_mb_t.Size = New System.Drawing.Size(126, 16)
        Me.hsb_mb_t.TabIndex = 1
        Me.hsb_mb_t.Value = 100
        '
        'lbl_mbUNIT_TEMP
        '
        Me.lbl_mbUNIT_TEMP.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_mbUNIT_TEMP.Location = New System.Drawing.Point(3, 22)
        Me.lbl_mbUNIT_TEMP.Name = "lbl_mbUNIT_TEMP"
        Me.lbl_mbUNIT_TEMP.Size = New System.Drawing.Size(126, 20)
        Me.lbl_mbUNIT_TEMP.TabIndex = 0
        Me.lbl_mbUNIT_TEMP.Text = "TEMP"
        '
        'warmtewiel_b
        '
        Me.warmtewiel_b.Image = CType(resources.GetObject("warmtewiel_b.Image"), System.Drawing.Image)
        Me.warmtewiel_b.Location = New System.Drawing.Point(1350, 583)
        Me.warmtewiel_b.Name = "warmtewiel_b"
        Me.warmtewiel_b.Size = New System.Drawing.Size(64, 163)
        Me.warmtewiel_b.TabIndex = 87
        Me.warmtewiel_b.TabStop = False
        '
        'warmtewiel_a
        '
        Me.warmtewiel_a.Image = CType(resources.GetObject("warmtewiel_a.Image"), System.Drawing.Image)
        Me.warmtewiel_a.Location = New System.Drawing.Point(1268, 592)
        Me.warmtewiel_a.Name = "warmtewiel_a"
        Me.warmtewiel_a.Size = New System.Drawing.Size(76, 152)
        Me.warmtewiel_a.TabIndex = 86
        Me.warmtewiel_a.TabStop = False
        '
        'lbl_v_terug
        '
        Me.lbl_v_terug.BackColor = System.Drawing.Color.White
        Me.lbl_v_terug.Location = New System.Drawing.Point(1036, 595)
        Me.lbl_v_terug.Name = "lbl_v_terug"
        Me.lbl_v_terug.Size = New System.Drawing.Size(96, 22)
        Me.lbl_v_terug.TabIndex = 85
        Me.lbl_v_terug.Text = "v_terug"
        '
        'kantherm_b
        '
        Me.kantherm_b.Image = CType(resources.GetObject("kantherm_b.Image"), System.Drawing.Image)
        Me.kantherm_b.Location = New System.Drawing.Point(1076, 666)
        Me.kantherm_b.Name = "kantherm_b"
        Me.kantherm_b.Size = New System.Drawing.Size(268, 152)
        Me.kantherm_b.TabIndex = 83
        Me.kantherm_b.TabStop = False
        '
        'fra_unit7b
        '
        Me.fra_unit7b.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit7b.Controls.Add(Me.lbl_UNIT7b_kw)
        Me.fra_unit7b.Controls.Add(Me.Pbx_unit7b)
        Me.fra_unit7b.Controls.Add(Me.Lbl_UNIT7b_ekj)
        Me.fra_unit7b.Controls.Add(Me.Lbl_UNIT7b_T)
        Me.fra_unit7b.Controls.Add(Me.Lbl_UNIT7b_abs)
        Me.fra_unit7b.Controls.Add(Me.Lbl_UNIT7b_rv)
        Me.fra_unit7b.Location = New System.Drawing.Point(272, 335)
        Me.fra_unit7b.Name = "fra_unit7b"
        Me.fra_unit7b.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit7b.TabIndex = 80
        Me.fra_unit7b.TabStop = False
        '
        'lbl_UNIT7b_kw
        '
        Me.lbl_UNIT7b_kw.Location = New System.Drawing.Point(2, 123)
        Me.lbl_UNIT7b_kw.Name = "lbl_UNIT7b_kw"
        Me.lbl_UNIT7b_kw.Size = New System.Drawing.Size(82, 20)
        Me.lbl_UNIT7b_kw.TabIndex = 64
        Me.lbl_UNIT7b_kw.Text = "UNIT7b_verd"
        Me.lbl_UNIT7b_kw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbx_unit7b
        '
        Me.Pbx_unit7b.Image = CType(resources.GetObject("Pbx_unit7b.Image"), System.Drawing.Image)
        Me.Pbx_unit7b.Location = New System.Drawing.Point(27, 102)
        Me.Pbx_unit7b.Name = "Pbx_unit7b"
        Me.Pbx_unit7b.Size = New System.Drawing.Size(26, 23)
        Me.Pbx_unit7b.TabIndex = 63
        Me.Pbx_unit7b.TabStop = False
        '
        'Lbl_UNIT7b_ekj
        '
        Me.Lbl_UNIT7b_ekj.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_UNIT7b_ekj.Name = "Lbl_UNIT7b_ekj"
        Me.Lbl_UNIT7b_ekj.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7b_ekj.TabIndex = 62
        Me.Lbl_UNIT7b_ekj.Text = "UNIT7b_ekj"
        '
        'Lbl_UNIT7b_T
        '
        Me.Lbl_UNIT7b_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT7b_T.Name = "Lbl_UNIT7b_T"
        Me.Lbl_UNIT7b_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7b_T.TabIndex = 61
        Me.Lbl_UNIT7b_T.Text = "UNIT7b_T"
        '
        'Lbl_UNIT7b_abs
        '
        Me.Lbl_UNIT7b_abs.Location = New System.Drawing.Point(2, 60)
        Me.Lbl_UNIT7b_abs.Name = "Lbl_UNIT7b_abs"
        Me.Lbl_UNIT7b_abs.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7b_abs.TabIndex = 60
        Me.Lbl_UNIT7b_abs.Text = "UNIT7b_abs"
        '
        'Lbl_UNIT7b_rv
        '
        Me.Lbl_UNIT7b_rv.Location = New System.Drawing.Point(2, 38)
        Me.Lbl_UNIT7b_rv.Name = "Lbl_UNIT7b_rv"
        Me.Lbl_UNIT7b_rv.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT7b_rv.TabIndex = 59
        Me.Lbl_UNIT7b_rv.Text = "UNIT7b_rv"
        '
        'fra_qm_toev
        '
        Me.fra_qm_toev.BackColor = System.Drawing.Color.Cyan
        Me.fra_qm_toev.Controls.Add(Me.Lbl_qm_toev_m3_h)
        Me.fra_qm_toev.Controls.Add(Me.Lbl_qm_toev_m3)
        Me.fra_qm_toev.Controls.Add(Me.hsb_flow)
        Me.fra_qm_toev.Location = New System.Drawing.Point(870, 362)
        Me.fra_qm_toev.Name = "fra_qm_toev"
        Me.fra_qm_toev.Size = New System.Drawing.Size(144, 103)
        Me.fra_qm_toev.TabIndex = 79
        Me.fra_qm_toev.TabStop = False
        Me.fra_qm_toev.Text = "qm_toev"
        '
        'Lbl_qm_toev_m3_h
        '
        Me.Lbl_qm_toev_m3_h.Location = New System.Drawing.Point(16, 66)
        Me.Lbl_qm_toev_m3_h.Name = "Lbl_qm_toev_m3_h"
        Me.Lbl_qm_toev_m3_h.Size = New System.Drawing.Size(106, 20)
        Me.Lbl_qm_toev_m3_h.TabIndex = 47
        Me.Lbl_qm_toev_m3_h.Text = "qm_toev_m3_h"
        '
        'Lbl_qm_toev_m3
        '
        Me.Lbl_qm_toev_m3.Location = New System.Drawing.Point(16, 45)
        Me.Lbl_qm_toev_m3.Name = "Lbl_qm_toev_m3"
        Me.Lbl_qm_toev_m3.Size = New System.Drawing.Size(86, 20)
        Me.Lbl_qm_toev_m3.TabIndex = 46
        Me.Lbl_qm_toev_m3.Text = "qm_toev_m3"
        '
        'hsb_flow
        '
        Me.hsb_flow.Location = New System.Drawing.Point(16, 23)
        Me.hsb_flow.Maximum = 200
        Me.hsb_flow.Name = "hsb_flow"
        Me.hsb_flow.Size = New System.Drawing.Size(106, 16)
        Me.hsb_flow.TabIndex = 44
        Me.hsb_flow.Value = 10
        '
        'fra_unit8
        '
        Me.fra_unit8.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit8.Controls.Add(Me.Lbl_UNIT8_ekj)
        Me.fra_unit8.Controls.Add(Me.Lbl_UNIT8_abs)
        Me.fra_unit8.Controls.Add(Me.Lbl_UNIT8_rv)
        Me.fra_unit8.Controls.Add(Me.Lbl_UNIT8_T)
        Me.fra_unit8.Controls.Add(Me.lbl_qm_afv_m3_h)
        Me.fra_unit8.Controls.Add(Me.lbl_qm_afv_m3)
        Me.fra_unit8.Controls.Add(Me.lbl_qm_afv)
        Me.fra_unit8.Location = New System.Drawing.Point(3, 335)
        Me.fra_unit8.Name = "fra_unit8"
        Me.fra_unit8.Size = New System.Drawing.Size(104, 175)
        Me.fra_unit8.TabIndex = 77
        Me.fra_unit8.TabStop = False
        '
        'Lbl_UNIT8_ekj
        '
        Me.Lbl_UNIT8_ekj.Location = New System.Drawing.Point(2, 85)
        Me.Lbl_UNIT8_ekj.Name = "Lbl_UNIT8_ekj"
        Me.Lbl_UNIT8_ekj.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT8_ekj.TabIndex = 69
        Me.Lbl_UNIT8_ekj.Text = "UNIT8_ekj"
        '
        'Lbl_UNIT8_abs
        '
        Me.Lbl_UNIT8_abs.Location = New System.Drawing.Point(2, 63)
        Me.Lbl_UNIT8_abs.Name = "Lbl_UNIT8_abs"
        Me.Lbl_UNIT8_abs.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT8_abs.TabIndex = 68
        Me.Lbl_UNIT8_abs.Text = "UNIT8_abs"
        '
        'Lbl_UNIT8_rv
        '
        Me.Lbl_UNIT8_rv.Location = New System.Drawing.Point(2, 42)
        Me.Lbl_UNIT8_rv.Name = "Lbl_UNIT8_rv"
        Me.Lbl_UNIT8_rv.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT8_rv.TabIndex = 67
        Me.Lbl_UNIT8_rv.Text = "UNIT8_rv"
        '
        'Lbl_UNIT8_T
        '
        Me.Lbl_UNIT8_T.Location = New System.Drawing.Point(2, 18)
        Me.Lbl_UNIT8_T.Name = "Lbl_UNIT8_T"
        Me.Lbl_UNIT8_T.Size = New System.Drawing.Size(99, 20)
        Me.Lbl_UNIT8_T.TabIndex = 66
        Me.Lbl_UNIT8_T.Text = "UNIT8_T"
        '
        'lbl_qm_afv_m3_h
        '
        Me.lbl_qm_afv_m3_h.Location = New System.Drawing.Point(2, 146)
        Me.lbl_qm_afv_m3_h.Name = "lbl_qm_afv_m3_h"
        Me.lbl_qm_afv_m3_h.Size = New System.Drawing.Size(99, 22)
        Me.lbl_qm_afv_m3_h.TabIndex = 65
        Me.lbl_qm_afv_m3_h.Text = "qm_afv_m3_h"
        '
        'lbl_qm_afv_m3
        '
        Me.lbl_qm_afv_m3.Location = New System.Drawing.Point(2, 129)
        Me.lbl_qm_afv_m3.Name = "lbl_qm_afv_m3"
        Me.lbl_qm_afv_m3.Size = New System.Drawing.Size(99, 20)
        Me.lbl_qm_afv_m3.TabIndex = 64
        Me.lbl_qm_afv_m3.Text = "qm_afv_m3"
        '
        'lbl_qm_afv
        '
        Me.lbl_qm_afv.Location = New System.Drawing.Point(2, 108)
        Me.lbl_qm_afv.Name = "lbl_qm_afv"
        Me.lbl_qm_afv.Size = New System.Drawing.Size(99, 20)
        Me.lbl_qm_afv.TabIndex = 63
        Me.lbl_qm_afv.Text = "qm_afv"
        '
        'fra_unit1a
        '
        Me.fra_unit1a.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit1a.Controls.Add(Me.Lbl_UNIT1a_ekj)
        Me.fra_unit1a.Controls.Add(Me.Lbl_UNIT1a_abs)
        Me.fra_unit1a.Controls.Add(Me.Lbl_UNIT1a_rv)
        Me.fra_unit1a.Controls.Add(Me.Lbl_UNIT1a_T)
        Me.fra_unit1a.Controls.Add(Me.Lbl_UNIT1a_ld)
        Me.fra_unit1a.Location = New System.Drawing.Point(272, 72)
        Me.fra_unit1a.Name = "fra_unit1a"
        Me.fra_unit1a.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit1a.TabIndex = 76
        Me.fra_unit1a.TabStop = False
        '
        'Lbl_UNIT1a_ekj
        '
        Me.Lbl_UNIT1a_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT1a_ekj.Name = "Lbl_UNIT1a_ekj"
        Me.Lbl_UNIT1a_ekj.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT1a_ekj.TabIndex = 11
        Me.Lbl_UNIT1a_ekj.Text = "UNIT1a_ekj"
        '
        'Lbl_UNIT1a_abs
        '
        Me.Lbl_UNIT1a_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT1a_abs.Name = "Lbl_UNIT1a_abs"
        Me.Lbl_UNIT1a_abs.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT1a_abs.TabIndex = 10
        Me.Lbl_UNIT1a_abs.Text = "UNIT1a_abs"
        '
        'Lbl_UNIT1a_rv
        '
        Me.Lbl_UNIT1a_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT1a_rv.Name = "Lbl_UNIT1a_rv"
        Me.Lbl_UNIT1a_rv.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT1a_rv.TabIndex = 9
        Me.Lbl_UNIT1a_rv.Text = "UNIT1a_rv"
        '
        'Lbl_UNIT1a_T
        '
        Me.Lbl_UNIT1a_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT1a_T.Name = "Lbl_UNIT1a_T"
        Me.Lbl_UNIT1a_T.Size = New System.Drawing.Size(80, 20)
        Me.Lbl_UNIT1a_T.TabIndex = 8
        Me.Lbl_UNIT1a_T.Text = "UNIT1a_T"
        '
        'Lbl_UNIT1a_ld
        '
        Me.Lbl_UNIT1a_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT1a_ld.Name = "Lbl_UNIT1a_ld"
        Me.Lbl_UNIT1a_ld.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_UNIT1a_ld.TabIndex = 12
        Me.Lbl_UNIT1a_ld.Text = "UNIT1a_ld"
        '
        'fra_unit5
        '
        Me.fra_unit5.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit5.Controls.Add(Me.Lbl_UNIT5_rv)
        Me.fra_unit5.Controls.Add(Me.Lbl_UNIT5_ld)
        Me.fra_unit5.Controls.Add(Me.Lbl_UNIT5_ekj)
        Me.fra_unit5.Controls.Add(Me.Lbl_UNIT5_abs)
        Me.fra_unit5.Controls.Add(Me.Lbl_UNIT5_T)
        Me.fra_unit5.Location = New System.Drawing.Point(1274, 72)
        Me.fra_unit5.Name = "fra_unit5"
        Me.fra_unit5.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit5.TabIndex = 75
        Me.fra_unit5.TabStop = False
        '
        'Lbl_UNIT5_rv
        '
        Me.Lbl_UNIT5_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT5_rv.Name = "Lbl_UNIT5_rv"
        Me.Lbl_UNIT5_rv.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT5_rv.TabIndex = 61
        Me.Lbl_UNIT5_rv.Text = "UNIT5_rv"
        '
        'Lbl_UNIT5_ld
        '
        Me.Lbl_UNIT5_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT5_ld.Name = "Lbl_UNIT5_ld"
        Me.Lbl_UNIT5_ld.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT5_ld.TabIndex = 60
        Me.Lbl_UNIT5_ld.Text = "UNIT5_ld"
        '
        'Lbl_UNIT5_ekj
        '
        Me.Lbl_UNIT5_ekj.Location = New System.Drawing.Point(2, 75)
        Me.Lbl_UNIT5_ekj.Name = "Lbl_UNIT5_ekj"
        Me.Lbl_UNIT5_ekj.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT5_ekj.TabIndex = 59
        Me.Lbl_UNIT5_ekj.Text = "UNIT5_ekj"
        '
        'Lbl_UNIT5_abs
        '
        Me.Lbl_UNIT5_abs.Location = New System.Drawing.Point(2, 54)
        Me.Lbl_UNIT5_abs.Name = "Lbl_UNIT5_abs"
        Me.Lbl_UNIT5_abs.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT5_abs.TabIndex = 58
        Me.Lbl_UNIT5_abs.Text = "UNIT5_abs"
        '
        'Lbl_UNIT5_T
        '
        Me.Lbl_UNIT5_T.Location = New System.Drawing.Point(0, 12)
        Me.Lbl_UNIT5_T.Name = "Lbl_UNIT5_T"
        Me.Lbl_UNIT5_T.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT5_T.TabIndex = 56
        Me.Lbl_UNIT5_T.Text = "UNIT5_TEmp"
        '
        'fra_unit4
        '
        Me.fra_unit4.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_ld)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_ekj)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_abs)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_rv)
        Me.fra_unit4.Controls.Add(Me.Lbl_UNIT4_T)
        Me.fra_unit4.Location = New System.Drawing.Point(1030, 72)
        Me.fra_unit4.Name = "fra_unit4"
        Me.fra_unit4.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit4.TabIndex = 74
        Me.fra_unit4.TabStop = False
        '
        'Lbl_UNIT4_ld
        '
        Me.Lbl_UNIT4_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT4_ld.Name = "Lbl_UNIT4_ld"
        Me.Lbl_UNIT4_ld.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT4_ld.TabIndex = 32
        Me.Lbl_UNIT4_ld.Text = "UNIT4_ld"
        '
        'Lbl_UNIT4_ekj
        '
        Me.Lbl_UNIT4_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT4_ekj.Name = "Lbl_UNIT4_ekj"
        Me.Lbl_UNIT4_ekj.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT4_ekj.TabIndex = 31
        Me.Lbl_UNIT4_ekj.Text = "UNIT4_ekj"
        '
        'Lbl_UNIT4_abs
        '
        Me.Lbl_UNIT4_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT4_abs.Name = "Lbl_UNIT4_abs"
        Me.Lbl_UNIT4_abs.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT4_abs.TabIndex = 30
        Me.Lbl_UNIT4_abs.Text = "UNIT4_abs"
        '
        'Lbl_UNIT4_rv
        '
        Me.Lbl_UNIT4_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT4_rv.Name = "Lbl_UNIT4_rv"
        Me.Lbl_UNIT4_rv.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT4_rv.TabIndex = 29
        Me.Lbl_UNIT4_rv.Text = "UNIT4_rv"
        '
        'Lbl_UNIT4_T
        '
        Me.Lbl_UNIT4_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT4_T.Name = "Lbl_UNIT4_T"
        Me.Lbl_UNIT4_T.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT4_T.TabIndex = 28
        Me.Lbl_UNIT4_T.Text = "UNIT4_T"
        '
        'fra_unit3
        '
        Me.fra_unit3.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_ld)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_ekj)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_abs)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_rv)
        Me.fra_unit3.Controls.Add(Me.Lbl_UNIT3_T)
        Me.fra_unit3.Location = New System.Drawing.Point(788, 72)
        Me.fra_unit3.Name = "fra_unit3"
        Me.fra_unit3.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit3.TabIndex = 73
        Me.fra_unit3.TabStop = False
        '
        'Lbl_UNIT3_ld
        '
        Me.Lbl_UNIT3_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT3_ld.Name = "Lbl_UNIT3_ld"
        Me.Lbl_UNIT3_ld.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT3_ld.TabIndex = 23
        Me.Lbl_UNIT3_ld.Text = "UNIT3_ld"
        '
        'Lbl_UNIT3_ekj
        '
        Me.Lbl_UNIT3_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT3_ekj.Name = "Lbl_UNIT3_ekj"
        Me.Lbl_UNIT3_ekj.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT3_ekj.TabIndex = 22
        Me.Lbl_UNIT3_ekj.Text = "UNIT3_ekj"
        '
        'Lbl_UNIT3_abs
        '
        Me.Lbl_UNIT3_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT3_abs.Name = "Lbl_UNIT3_abs"
        Me.Lbl_UNIT3_abs.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT3_abs.TabIndex = 21
        Me.Lbl_UNIT3_abs.Text = "UNIT3_abs"
        '
        'Lbl_UNIT3_rv
        '
        Me.Lbl_UNIT3_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT3_rv.Name = "Lbl_UNIT3_rv"
        Me.Lbl_UNIT3_rv.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT3_rv.TabIndex = 20
        Me.Lbl_UNIT3_rv.Text = "UNIT3_rv"
        '
        'Lbl_UNIT3_T
        '
        Me.Lbl_UNIT3_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT3_T.Name = "Lbl_UNIT3_T"
        Me.Lbl_UNIT3_T.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT3_T.TabIndex = 19
        Me.Lbl_UNIT3_T.Text = "UNIT3_T"
        '
        'fra_unit2b
        '
        Me.fra_unit2b.BackColor = System.Drawing.Color.Cyan
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_kw)
        Me.fra_unit2b.Controls.Add(Me.Pbx_unit2b)
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_ld)
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_ekj)
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_abs)
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_rv)
        Me.fra_unit2b.Controls.Add(Me.Lbl_UNIT2b_T)
        Me.fra_unit2b.Location = New System.Drawing.Point(562, 82)
        Me.fra_unit2b.Name = "fra_unit2b"
        Me.fra_unit2b.Size = New System.Drawing.Size(80, 146)
        Me.fra_unit2b.TabIndex = 72
        Me.fra_unit2b.TabStop = False
        '
        'Lbl_UNIT2b_kw
        '
        Me.Lbl_UNIT2b_kw.Location = New System.Drawing.Point(2, 123)
        Me.Lbl_UNIT2b_kw.Name = "Lbl_UNIT2b_kw"
        Me.Lbl_UNIT2b_kw.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT2b_kw.TabIndex = 19
        Me.Lbl_UNIT2b_kw.Text = "UNIT2b_con"
        Me.Lbl_UNIT2b_kw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbx_unit2b
        '
        Me.Pbx_unit2b.Image = CType(resources.GetObject("Pbx_unit2b.Image"), System.Drawing.Image)
        Me.Pbx_unit2b.Location = New System.Drawing.Point(27, 102)
        Me.Pbx_unit2b.Name = "Pbx_unit2b"
        Me.Pbx_unit2b.Size = New System.Drawing.Size(26, 23)
        Me.Pbx_unit2b.TabIndex = 18
        Me.Pbx_unit2b.TabStop = False
        '
        'Lbl_UNIT2b_ld
        '
        Me.Lbl_UNIT2b_ld.Location = New System.Drawing.Point(2, 98)
        Me.Lbl_UNIT2b_ld.Name = "Lbl_UNIT2b_ld"
        Me.Lbl_UNIT2b_ld.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT2b_ld.TabIndex = 17
        Me.Lbl_UNIT2b_ld.Text = "UNIT2b_ld"
        '
        'Lbl_UNIT2b_ekj
        '
        Me.Lbl_UNIT2b_ekj.Location = New System.Drawing.Point(2, 77)
        Me.Lbl_UNIT2b_ekj.Name = "Lbl_UNIT2b_ekj"
        Me.Lbl_UNIT2b_ekj.Size = New System.Drawing.Size(82, 22)
        Me.Lbl_UNIT2b_ekj.TabIndex = 16
        Me.Lbl_UNIT2b_ekj.Text = "UNIT2b_ekj"
        '
        'Lbl_UNIT2b_abs
        '
        Me.Lbl_UNIT2b_abs.Location = New System.Drawing.Point(2, 55)
        Me.Lbl_UNIT2b_abs.Name = "Lbl_UNIT2b_abs"
        Me.Lbl_UNIT2b_abs.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT2b_abs.TabIndex = 15
        Me.Lbl_UNIT2b_abs.Text = "UNIT2b_abs"
        '
        'Lbl_UNIT2b_rv
        '
        Me.Lbl_UNIT2b_rv.Location = New System.Drawing.Point(2, 34)
        Me.Lbl_UNIT2b_rv.Name = "Lbl_UNIT2b_rv"
        Me.Lbl_UNIT2b_rv.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT2b_rv.TabIndex = 14
        Me.Lbl_UNIT2b_rv.Text = "UNIT2b_rv"
        '
        'Lbl_UNIT2b_T
        '
        Me.Lbl_UNIT2b_T.Location = New System.Drawing.Point(2, 12)
        Me.Lbl_UNIT2b_T.Name = "Lbl_UNIT2b_T"
        Me.Lbl_UNIT2b_T.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_UNIT2b_T.TabIndex = 13
        Me.Lbl_UNIT2b_T.Text = "UNIT2b_T"
        '
        'fra_wtw_a
        '
        Me.fra_wtw_a.BackColor = System.Drawing.Color.Cyan
        Me.fra_wtw_a.Controls.Add(Me.lbl_kw_2)
        Me.fra_wtw_a.Controls.Add(Me.pbx_munit7)
        Me.fra_wtw_a.Controls.Add(Me.lbl_evaporator)
        Me.fra_wtw_a.Location = New System.Drawing.Point(448, 362)
        Me.fra_wtw_a.Name = "fra_wtw_a"
        Me.fra_wtw_a.Size = New System.Drawing.Size(58, 148)
        Me.fra_wtw_a.TabIndex = 71
        Me.fra_wtw_a.TabStop = False
        '
        'lbl_kw_2
        '
        Me.lbl_kw_2.Location = New System.Drawing.Point(3, 117)
        Me.lbl_kw_2.Name = "lbl_kw_2"
        Me.lbl_kw_2.Size = New System.Drawing.Size(48, 20)
        Me.lbl_kw_2.TabIndex = 98
        Me.lbl_kw_2.Text = "Kw"
        Me.lbl_kw_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbx_munit7
        '
        Me.pbx_munit7.Location = New System.Drawing.Point(3, 48)
        Me.pbx_munit7.Name = "pbx_munit7"
        Me.pbx_munit7.Size = New System.Drawing.Size(51, 48)
        Me.pbx_munit7.TabIndex = 2
        Me.pbx_munit7.TabStop = False
        '
        'lbl_evaporator
        '
        Me.lbl_evaporator.Location = New System.Drawing.Point(2, 95)
        Me.lbl_evaporator.Name = "lbl_evaporator"
        Me.lbl_evaporator.Size = New System.Drawing.Size(48, 22)
        Me.lbl_evaporator.TabIndex = 97
        Me.lbl_evaporator.Text = "evaporator"
        '
        'pbx_munit5_c
        '
        Me.pbx_munit5_c.Image = CType(resources.GetObject("pbx_munit5_c.Image"), System.Drawing.Image)
        Me.pbx_munit5_c.Location = New System.Drawing.Point(1166, 222)
        Me.pbx_munit5_c.Name = "pbx_munit5_c"
        Me.pbx_munit5_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit5_c.TabIndex = 64
        Me.pbx_munit5_c.TabStop = False
        '
        'Lbl_UNIT3_Con
        '
        Me.Lbl_UNIT3_Con.Location = New System.Drawing.Point(678, 282)
        Me.Lbl_UNIT3_Con.Name = "Lbl_UNIT3_Con"
        Me.Lbl_UNIT3_Con.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_UNIT3_Con.TabIndex = 63
        Me.Lbl_UNIT3_Con.Text = "UNIT3_C"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.warmtewinst_latent)
        Me.GroupBox2.Controls.Add(Me.warmtewinst_totaal)
        Me.GroupBox2.Controls.Add(Me.evmelor)
        Me.GroupBox2.Controls.Add(Me.warmtewinst_voelbaar)
        Me.GroupBox2.Controls.Add(Me.Info)
        Me.GroupBox2.Controls.Add(Me.warmtepomp_3)
        Me.GroupBox2.Controls.Add(Me.Enthalpierendement)
        Me.GroupBox2.Controls.Add(Me.Vochtrendement)
        Me.GroupBox2.Controls.Add(Me.temperatuurrendement)
        Me.GroupBox2.Controls.Add(Me.warmtewiel)
        Me.GroupBox2.Controls.Add(Me.kantherm)
        Me.GroupBox2.Controls.Add(Me.kruisstroomwisselaar)
        Me.GroupBox2.Controls.Add(Me.twincoil)
        Me.GroupBox2.Controls.Add(Me.lbl_compres)
        Me.GroupBox2.Controls.Add(Me.Pbx_compressor)
        Me.GroupBox2.Controls.Add(Me.lbl_evapora)
        Me.GroupBox2.Controls.Add(Me.lbl_conden)
        Me.GroupBox2.Controls.Add(Me.Pbx_evaporator)
        Me.GroupBox2.Controls.Add(Me.Pbx_condensor)
        Me.GroupBox2.Controls.Add(Me.lbl_wtw_w_koelen)
        Me.GroupBox2.Controls.Add(Me.Hsb_wtw_w_koelen)
        Me.GroupBox2.Controls.Add(Me.lbl_wtw_w_cop)
        Me.GroupBox2.Controls.Add(Me.Hsb_wtw_w_cop)
        Me.GroupBox2.Controls.Add(Me.Hsb_tw_v_rendement)
        Me.GroupBox2.Controls.Add(Me.Lbl_tw_v_rend)
        Me.GroupBox2.Controls.Add(Me.Cbo_wtw_k)
        Me.GroupBox2.Controls.Add(Me.lbl_wtw_waarde)
        Me.GroupBox2.Controls.Add(Me.Hsb_wtw_w)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 606)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1060, 146)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        '
        'warmtewinst_latent
        '
        Me.warmtewinst_latent.AutoSize = True
        Me.warmtewinst_latent.Location = New System.Drawing.Point(718, 97)
        Me.warmtewinst_latent.Name = "warmtewinst_latent"
        Me.warmtewinst_latent.Size = New System.Drawing.Size(174, 20)
        Me.warmtewinst_latent.TabIndex = 152
        Me.warmtewinst_latent.Text = "Warmtewinst_Voelbaar"
        '
        'warmtewinst_totaal
        '
        Me.warmtewinst_totaal.AutoSize = True
        Me.warmtewinst_totaal.Location = New System.Drawing.Point(722, 117)
        Me.warmtewinst_totaal.Name = "warmtewinst_totaal"
        Me.warmtewinst_totaal.Size = New System.Drawing.Size(154, 20)
        Me.warmtewinst_totaal.TabIndex = 151
        Me.warmtewinst_totaal.Text = "Warmtewinst_Totaal"
        '
        'evmelor
        '
        Me.evmelor.Image = CType(resources.GetObject("evmelor.Image"), System.Drawing.Image)
        Me.evmelor.Location = New System.Drawing.Point(464, 8)
        Me.evmelor.Name = "evmelor"
        Me.evmelor.Size = New System.Drawing.Size(140, 132)
        Me.evmelor.TabIndex = 150
        Me.evmelor.TabStop = False
        '
        'warmtewinst_voelbaar
        '
        Me.warmtewinst_voelbaar.AutoSize = True
        Me.warmtewinst_voelbaar.Location = New System.Drawing.Point(717, 77)
        Me.warmtewinst_voelbaar.Name = "warmtewinst_voelbaar"
        Me.warmtewinst_voelbaar.Size = New System.Drawing.Size(174, 20)
        Me.warmtewinst_voelbaar.TabIndex = 148
        Me.warmtewinst_voelbaar.Text = "Warmtewinst_Voelbaar"
        '
        'Info
        '
        Me.Info.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Info.Location = New System.Drawing.Point(969, 98)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(86, 40)
        Me.Info.TabIndex = 147
        Me.Info.Text = "Info"
        Me.Info.UseVisualStyleBackColor = True
        '
        'warmtepomp_3
        '
        Me.warmtepomp_3.Image = CType(resources.GetObject("warmtepomp_3.Image"), System.Drawing.Image)
        Me.warmtepomp_3.Location = New System.Drawing.Point(464, 8)
        Me.warmtepomp_3.Name = "warmtepomp_3"
        Me.warmtepomp_3.Size = New System.Drawing.Size(150, 138)
        Me.warmtepomp_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.warmtepomp_3.TabIndex = 146
        Me.warmtepomp_3.TabStop = False
        '
        'Enthalpierendement
        '
        Me.Enthalpierendement.AutoSize = True
        Me.Enthalpierendement.Location = New System.Drawing.Point(717, 57)
        Me.Enthalpierendement.Name = "Enthalpierendement"
        Me.Enthalpierendement.Size = New System.Drawing.Size(164, 20)
        Me.Enthalpierendement.TabIndex = 145
        Me.Enthalpierendement.Text = "Enthalpie Rendement"
        '
        'Vochtrendement
        '
        Me.Vochtrendement.AutoSize = True
        Me.Vochtrendement.Location = New System.Drawing.Point(717, 37)
        Me.Vochtrendement.Name = "Vochtrendement"
        Me.Vochtrendement.Size = New System.Drawing.Size(139, 20)
        Me.Vochtrendement.TabIndex = 144
        Me.Vochtrendement.Text = "Vocht Rendement"
        '
        'temperatuurrendement
        '
        Me.temperatuurrendement.AutoSize = True
        Me.temperatuurrendement.Location = New System.Drawing.Point(717, 17)
        Me.temperatuurrendement.Name = "temperatuurrendement"
        Me.temperatuurrendement.Size = New System.Drawing.Size(188, 20)
        Me.temperatuurrendement.TabIndex = 143
        Me.temperatuurrendement.Text = "Temperatuur Rendement"
        '
        'warmtewiel
        '
        Me.warmtewiel.Image = CType(resources.GetObject("warmtewiel.Image"), System.Drawing.Image)
        Me.warmtewiel.Location = New System.Drawing.Point(464, 11)
        Me.warmtewiel.Name = "warmtewiel"
        Me.warmtewiel.Size = New System.Drawing.Size(150, 135)
        Me.warmtewiel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.warmtewiel.TabIndex = 142
        Me.warmtewiel.TabStop = False
        '
        'kantherm
        '
        Me.kantherm.Image = CType(resources.GetObject("kantherm.Image"), System.Drawing.Image)
        Me.kantherm.Location = New System.Drawing.Point(464, 8)
        Me.kantherm.Name = "kantherm"
        Me.kantherm.Size = New System.Drawing.Size(150, 152)
        Me.kantherm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.kantherm.TabIndex = 141
        Me.kantherm.TabStop = False
        '
        'kruisstroomwisselaar
        '
        Me.kruisstroomwisselaar.Image = CType(resources.GetObject("kruisstroomwisselaar.Image"), System.Drawing.Image)
        Me.kruisstroomwisselaar.Location = New System.Drawing.Point(464, 9)
        Me.kruisstroomwisselaar.Name = "kruisstroomwisselaar"
        Me.kruisstroomwisselaar.Size = New System.Drawing.Size(150, 148)
        Me.kruisstroomwisselaar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.kruisstroomwisselaar.TabIndex = 140
        Me.kruisstroomwisselaar.TabStop = False
        '
        'twincoil
        '
        Me.twincoil.Image = CType(resources.GetObject("twincoil.Image"), System.Drawing.Image)
        Me.twincoil.Location = New System.Drawing.Point(464, 9)
        Me.twincoil.Name = "twincoil"
        Me.twincoil.Size = New System.Drawing.Size(150, 143)
        Me.twincoil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.twincoil.TabIndex = 139
        Me.twincoil.TabStop = False
        '
        'lbl_compres
        '
        Me.lbl_compres.Location = New System.Drawing.Point(342, 51)
        Me.lbl_compres.Name = "lbl_compres"
        Me.lbl_compres.Size = New System.Drawing.Size(116, 25)
        Me.lbl_compres.TabIndex = 16
        Me.lbl_compres.Text = "=Compressor"
        '
        'Pbx_compressor
        '
        Me.Pbx_compressor.Image = CType(resources.GetObject("Pbx_compressor.Image"), System.Drawing.Image)
        Me.Pbx_compressor.Location = New System.Drawing.Point(320, 51)
        Me.Pbx_compressor.Name = "Pbx_compressor"
        Me.Pbx_compressor.Size = New System.Drawing.Size(26, 25)
        Me.Pbx_compressor.TabIndex = 15
        Me.Pbx_compressor.TabStop = False
        '
        'lbl_evapora
        '
        Me.lbl_evapora.Location = New System.Drawing.Point(342, 109)
        Me.lbl_evapora.Name = "lbl_evapora"
        Me.lbl_evapora.Size = New System.Drawing.Size(116, 23)
        Me.lbl_evapora.TabIndex = 14
        Me.lbl_evapora.Text = "=Evaporator"
        '
        'lbl_conden
        '
        Me.lbl_conden.Location = New System.Drawing.Point(342, 80)
        Me.lbl_conden.Name = "lbl_conden"
        Me.lbl_conden.Size = New System.Drawing.Size(116, 25)
        Me.lbl_conden.TabIndex = 13
        Me.lbl_conden.Text = "=Condensor"
        '
        'Pbx_evaporator
        '
        Me.Pbx_evaporator.Image = CType(resources.GetObject("Pbx_evaporator.Image"), System.Drawing.Image)
        Me.Pbx_evaporator.Location = New System.Drawing.Point(320, 109)
        Me.Pbx_evaporator.Name = "Pbx_evaporator"
        Me.Pbx_evaporator.Size = New System.Drawing.Size(38, 23)
        Me.Pbx_evaporator.TabIndex = 12
        Me.Pbx_evaporator.TabStop = False
        '
        'Pbx_condensor
        '
        Me.Pbx_condensor.Image = CType(resources.GetObject("Pbx_condensor.Image"), System.Drawing.Image)
        Me.Pbx_condensor.Location = New System.Drawing.Point(320, 80)
        Me.Pbx_condensor.Name = "Pbx_condensor"
        Me.Pbx_condensor.Size = New System.Drawing.Size(26, 25)
        Me.Pbx_condensor.TabIndex = 11
        Me.Pbx_condensor.TabStop = False
        '
        'lbl_wtw_w_koelen
        '
        Me.lbl_wtw_w_koelen.Location = New System.Drawing.Point(160, 82)
        Me.lbl_wtw_w_koelen.Name = "lbl_wtw_w_koelen"
        Me.lbl_wtw_w_koelen.Size = New System.Drawing.Size(112, 20)
        Me.lbl_wtw_w_koelen.TabIndex = 10
        Me.lbl_wtw_w_koelen.Text = "wtw_w_koelen"
        '
        'Hsb_wtw_w_koelen
        '
        Me.Hsb_wtw_w_koelen.LargeChange = 1
        Me.Hsb_wtw_w_koelen.Location = New System.Drawing.Point(160, 105)
        Me.Hsb_wtw_w_koelen.Maximum = 300
        Me.Hsb_wtw_w_koelen.Minimum = 50
        Me.Hsb_wtw_w_koelen.Name = "Hsb_wtw_w_koelen"
        Me.Hsb_wtw_w_koelen.Size = New System.Drawing.Size(112, 16)
        Me.Hsb_wtw_w_koelen.TabIndex = 9
        Me.Hsb_wtw_w_koelen.Value = 50
        '
        'lbl_wtw_w_cop
        '
        Me.lbl_wtw_w_cop.Location = New System.Drawing.Point(160, 42)
        Me.lbl_wtw_w_cop.Name = "lbl_wtw_w_cop"
        Me.lbl_wtw_w_cop.Size = New System.Drawing.Size(112, 20)
        Me.lbl_wtw_w_cop.TabIndex = 8
        Me.lbl_wtw_w_cop.Text = "wtw_w_cop"
        '
        'Hsb_wtw_w_cop
        '
        Me.Hsb_wtw_w_cop.Location = New System.Drawing.Point(160, 58)
        Me.Hsb_wtw_w_cop.Minimum = 1
        Me.Hsb_wtw_w_cop.Name = "Hsb_wtw_w_cop"
        Me.Hsb_wtw_w_cop.Size = New System.Drawing.Size(112, 16)
        Me.Hsb_wtw_w_cop.TabIndex = 7
        Me.Hsb_wtw_w_cop.Value = 30
        '
        'Hsb_tw_v_rendement
        '
        Me.Hsb_tw_v_rendement.LargeChange = 1
        Me.Hsb_tw_v_rendement.Location = New System.Drawing.Point(4, 105)
        Me.Hsb_tw_v_rendement.Name = "Hsb_tw_v_rendement"
        Me.Hsb_tw_v_rendement.Size = New System.Drawing.Size(104, 16)
        Me.Hsb_tw_v_rendement.TabIndex = 6
        '
        'Lbl_tw_v_rend
        '
        Me.Lbl_tw_v_rend.Location = New System.Drawing.Point(2, 82)
        Me.Lbl_tw_v_rend.Name = "Lbl_tw_v_rend"
        Me.Lbl_tw_v_rend.Size = New System.Drawing.Size(116, 20)
        Me.Lbl_tw_v_rend.TabIndex = 5
        Me.Lbl_tw_v_rend.Text = "tw_vocht_rend"
        '
        'Cbo_wtw_k
        '
        Me.Cbo_wtw_k.Location = New System.Drawing.Point(8, 12)
        Me.Cbo_wtw_k.MaxDropDownItems = 10
        Me.Cbo_wtw_k.Name = "Cbo_wtw_k"
        Me.Cbo_wtw_k.Size = New System.Drawing.Size(448, 28)
        Me.Cbo_wtw_k.TabIndex = 4
        Me.Cbo_wtw_k.Text = "Cbo_hsb_wtw_k"
        '
        'lbl_wtw_waarde
        '
        Me.lbl_wtw_waarde.Location = New System.Drawing.Point(2, 42)
        Me.lbl_wtw_waarde.Name = "lbl_wtw_waarde"
        Me.lbl_wtw_waarde.Size = New System.Drawing.Size(116, 20)
        Me.lbl_wtw_waarde.TabIndex = 2
        Me.lbl_wtw_waarde.Text = "wtw_rendement"
        '
        'Hsb_wtw_w
        '
        Me.Hsb_wtw_w.LargeChange = 1
        Me.Hsb_wtw_w.Location = New System.Drawing.Point(4, 58)
        Me.Hsb_wtw_w.Name = "Hsb_wtw_w"
        Me.Hsb_wtw_w.Size = New System.Drawing.Size(104, 16)
        Me.Hsb_wtw_w.TabIndex = 0
        '
        'fra_wtw_T
        '
        Me.fra_wtw_T.BackColor = System.Drawing.Color.Cyan
        Me.fra_wtw_T.Controls.Add(Me.lbl_kw_1)
        Me.fra_wtw_T.Controls.Add(Me.pbx_munit2)
        Me.fra_wtw_T.Controls.Add(Me.lbl_condensor)
        Me.fra_wtw_T.Location = New System.Drawing.Point(435, 82)
        Me.fra_wtw_T.Name = "fra_wtw_T"
        Me.fra_wtw_T.Size = New System.Drawing.Size(58, 146)
        Me.fra_wtw_T.TabIndex = 50
        Me.fra_wtw_T.TabStop = False
        '
        'lbl_kw_1
        '
        Me.lbl_kw_1.Location = New System.Drawing.Point(3, 117)
        Me.lbl_kw_1.Name = "lbl_kw_1"
        Me.lbl_kw_1.Size = New System.Drawing.Size(48, 20)
        Me.lbl_kw_1.TabIndex = 32
        Me.lbl_kw_1.Text = "Kw"
        '
        'pbx_munit2
        '
        Me.pbx_munit2.Location = New System.Drawing.Point(3, 48)
        Me.pbx_munit2.Name = "pbx_munit2"
        Me.pbx_munit2.Size = New System.Drawing.Size(51, 48)
        Me.pbx_munit2.TabIndex = 0
        Me.pbx_munit2.TabStop = False
        '
        'lbl_condensor
        '
        Me.lbl_condensor.Location = New System.Drawing.Point(2, 95)
        Me.lbl_condensor.Name = "lbl_condensor"
        Me.lbl_condensor.Size = New System.Drawing.Size(48, 22)
        Me.lbl_condensor.TabIndex = 96
        Me.lbl_condensor.Text = "condensor"
        '
        'hsb_kleppen
        '
        Me.hsb_kleppen.LargeChange = 1
        Me.hsb_kleppen.Location = New System.Drawing.Point(102, 305)
        Me.hsb_kleppen.Name = "hsb_kleppen"
        Me.hsb_kleppen.Size = New System.Drawing.Size(96, 16)
        Me.hsb_kleppen.TabIndex = 42
        Me.hsb_kleppen.Value = 50
        '
        'lbl_klep_servo
        '
        Me.lbl_klep_servo.Location = New System.Drawing.Point(128, 282)
        Me.lbl_klep_servo.Name = "lbl_klep_servo"
        Me.lbl_klep_servo.Size = New System.Drawing.Size(80, 20)
        Me.lbl_klep_servo.TabIndex = 41
        Me.lbl_klep_servo.Text = "klep_servo"
        Me.lbl_klep_servo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(218, 328)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(51, 175)
        Me.GroupBox5.TabIndex = 40
        Me.GroupBox5.TabStop = False
        '
        'kleppen_3
        '
        Me.kleppen_3.Controls.Add(Me.lbl_qm_rec)
        Me.kleppen_3.Location = New System.Drawing.Point(206, 269)
        Me.kleppen_3.Name = "kleppen_3"
        Me.kleppen_3.Size = New System.Drawing.Size(126, 58)
        Me.kleppen_3.TabIndex = 39
        Me.kleppen_3.TabStop = False
        '
        'lbl_qm_rec
        '
        Me.lbl_qm_rec.Location = New System.Drawing.Point(30, 35)
        Me.lbl_qm_rec.Name = "lbl_qm_rec"
        Me.lbl_qm_rec.Size = New System.Drawing.Size(90, 18)
        Me.lbl_qm_rec.TabIndex = 0
        Me.lbl_qm_rec.Text = "qm_rec"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(218, 69)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(51, 175)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        '
        'kleppen_2
        '
        Me.kleppen_2.Location = New System.Drawing.Point(141, 362)
        Me.kleppen_2.Name = "kleppen_2"
        Me.kleppen_2.Size = New System.Drawing.Size(48, 103)
        Me.kleppen_2.TabIndex = 37
        Me.kleppen_2.TabStop = False
        '
        'kleppen_1
        '
        Me.kleppen_1.Location = New System.Drawing.Point(141, 105)
        Me.kleppen_1.Name = "kleppen_1"
        Me.kleppen_1.Size = New System.Drawing.Size(48, 103)
        Me.kleppen_1.TabIndex = 36
        Me.kleppen_1.TabStop = False
        '
        'Lbl_UNITs_Con
        '
        Me.Lbl_UNITs_Con.Location = New System.Drawing.Point(1203, 512)
        Me.Lbl_UNITs_Con.Name = "Lbl_UNITs_Con"
        Me.Lbl_UNITs_Con.Size = New System.Drawing.Size(96, 18)
        Me.Lbl_UNITs_Con.TabIndex = 35
        Me.Lbl_UNITs_Con.Text = "UNITs_C"
        '
        'pbx_munit4_c
        '
        Me.pbx_munit4_c.Image = CType(resources.GetObject("pbx_munit4_c.Image"), System.Drawing.Image)
        Me.pbx_munit4_c.Location = New System.Drawing.Point(922, 222)
        Me.pbx_munit4_c.Name = "pbx_munit4_c"
        Me.pbx_munit4_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit4_c.TabIndex = 34
        Me.pbx_munit4_c.TabStop = False
        '
        'pbx_munit3_c
        '
        Me.pbx_munit3_c.Image = CType(resources.GetObject("pbx_munit3_c.Image"), System.Drawing.Image)
        Me.pbx_munit3_c.Location = New System.Drawing.Point(678, 222)
        Me.pbx_munit3_c.Name = "pbx_munit3_c"
        Me.pbx_munit3_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit3_c.TabIndex = 33
        Me.pbx_munit3_c.TabStop = False
        '
        'pbx_munit2b_c
        '
        Me.pbx_munit2b_c.Image = CType(resources.GetObject("pbx_munit2b_c.Image"), System.Drawing.Image)
        Me.pbx_munit2b_c.Location = New System.Drawing.Point(576, 222)
        Me.pbx_munit2b_c.Name = "pbx_munit2b_c"
        Me.pbx_munit2b_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit2b_c.TabIndex = 32
        Me.pbx_munit2b_c.TabStop = False
        '
        'pbx_munit1_c
        '
        Me.pbx_munit1_c.Image = CType(resources.GetObject("pbx_munit1_c.Image"), System.Drawing.Image)
        Me.pbx_munit1_c.Location = New System.Drawing.Point(268, 209)
        Me.pbx_munit1_c.Name = "pbx_munit1_c"
        Me.pbx_munit1_c.Size = New System.Drawing.Size(64, 48)
        Me.pbx_munit1_c.TabIndex = 31
        Me.pbx_munit1_c.TabStop = False
        Me.pbx_munit1_c.Visible = False
        '
        'Lbl_UNIT7a_Con
        '
        Me.Lbl_UNIT7a_Con.Location = New System.Drawing.Point(435, 538)
        Me.Lbl_UNIT7a_Con.Name = "Lbl_UNIT7a_Con"
        Me.Lbl_UNIT7a_Con.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_UNIT7a_Con.TabIndex = 28
        Me.Lbl_UNIT7a_Con.Text = "UNIT7_c"
        '
        'munit6a
        '
        Me.munit6a.BackColor = System.Drawing.Color.Cyan
        Me.munit6a.Controls.Add(Me.Lbl_UNIT6a_ld)
        Me.munit6a.Controls.Add(Me.Lbl_UNIT6a_ekj)
        Me.munit6a.Controls.Add(Me.Lbl_UNIT6a_rv)
        Me.munit6a.Controls.Add(Me.Lbl_UNIT6a_T)
        Me.munit6a.Controls.Add(Me.hsb_unit6_rv)
        Me.munit6a.Controls.Add(Me.hsb_unit6_t)
        Me.munit6a.Controls.Add(Me.Lbl_UNIT6a_abs)
        Me.munit6a.Location = New System.Drawing.Point(640, 335)
        Me.munit6a.Name = "munit6a"
        Me.munit6a.Size = New System.Drawing.Size(144, 175)
        Me.munit6a.TabIndex = 22
        Me.munit6a.TabStop = False
        '
        'Lbl_UNIT6a_ld
        '
        Me.Lbl_UNIT6a_ld.Location = New System.Drawing.Point(14, 146)
        Me.Lbl_UNIT6a_ld.Name = "Lbl_UNIT6a_ld"
        Me.Lbl_UNIT6a_ld.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_UNIT6a_ld.TabIndex = 7
        Me.Lbl_UNIT6a_ld.Text = "UNIT6a_ld"
        '
        'Lbl_UNIT6a_ekj
        '
        Me.Lbl_UNIT6a_ekj.Location = New System.Drawing.Point(14, 125)
        Me.Lbl_UNIT6a_ekj.Name = "Lbl_UNIT6a_ekj"
        Me.Lbl_UNIT6a_ekj.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_UNIT6a_ekj.TabIndex = 6
        Me.Lbl_UNIT6a_ekj.Text = "UNIT6a_ekj"
        '
        'Lbl_UNIT6a_rv
        '
        Me.Lbl_UNIT6a_rv.Location = New System.Drawing.Point(14, 55)
        Me.Lbl_UNIT6a_rv.Name = "Lbl_UNIT6a_rv"
        Me.Lbl_UNIT6a_rv.Size = New System.Drawing.Size(112, 20)
        Me.Lbl_UNIT6a_rv.TabIndex = 5
        Me.Lbl_UNIT6a_rv.Text = "UNIT6a_rv"
        '
        'Lbl_UNIT6a_T
        '
        Me.Lbl_UNIT6a_T.Location = New System.Drawing.Point(14, 9)
        Me.Lbl_UNIT6a_T.Name = "Lbl_UNIT6a_T"
        Me.Lbl_UNIT6a_T.Size = New System.Drawing.Size(112, 20)
        Me.Lbl_UNIT6a_T.TabIndex = 4
        Me.Lbl_UNIT6a_T.Text = "UNIT6a_t"
        '
        'hsb_unit6_rv
        '
        Me.hsb_unit6_rv.LargeChange = 1
        Me.hsb_unit6_rv.Location = New System.Drawing.Point(3, 78)
        Me.hsb_unit6_rv.Minimum = 1
        Me.hsb_unit6_rv.Name = "hsb_unit6_rv"
        Me.hsb_unit6_rv.Size = New System.Drawing.Size(124, 16)
        Me.hsb_unit6_rv.TabIndex = 3
        Me.hsb_unit6_rv.Value = 50
        '
        'hsb_unit6_t
        '
        Me.hsb_unit6_t.LargeChange = 1
        Me.hsb_unit6_t.Location = New System.Drawing.Point(3, 32)
        Me.hsb_unit6_t.Maximum = 220
        Me.hsb_unit6_t.Minimum = 200
        Me.hsb_unit6_t.Name = "hsb_unit6_t"
        Me.hsb_unit6_t.Size = New System.Drawing.Size(124, 16)
        Me.hsb_unit6_t.TabIndex = 2
        Me.hsb_unit6_t.Value = 200
        '
        'Lbl_UNIT6a_abs
        '
        Me.Lbl_UNIT6a_abs.Location = New System.Drawing.Point(14, 102)
        Me.Lbl_UNIT6a_abs.Name = "Lbl_UNIT6a_abs"
        Me.Lbl_UNIT6a_abs.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_UNIT6a_abs.TabIndex = 1
        Me.Lbl_UNIT6a_abs.Text = "UNIT6a_abs"
        '
        'Lbl_UNIT5_Con
        '
        Me.Lbl_UNIT5_Con.Location = New System.Drawing.Point(1166, 282)
        Me.Lbl_UNIT5_Con.Name = "Lbl_UNIT5_Con"
        Me.Lbl_UNIT5_Con.Size = New System.Drawing.Size(104, 20)
        Me.Lbl_UNIT5_Con.TabIndex = 20
        Me.Lbl_UNIT5_Con.Text = "UNIT5_C"
        '
        'Lbl_UNIT4_Con
        '
        Me.Lbl_UNIT4_Con.Location = New System.Drawing.Point(922, 282)
        Me.Lbl_UNIT4_Con.Name = "Lbl_UNIT4_Con"
        Me.Lbl_UNIT4_Con.Size = New System.Drawing.Size(88, 20)
        Me.Lbl_UNIT4_Con.TabIndex = 19
        Me.Lbl_UNIT4_Con.Text = "UNIT4_C"
        '
        'munit5
        '
        Me.munit5.BackColor = System.Drawing.Color.Cyan
        Me.munit5.Controls.Add(Me.Lbl_mUNIT_5_W_cop)
        Me.munit5.Controls.Add(Me.hsb_unit5_w_cop)
        Me.munit5.Controls.Add(Me.munit5_pic)
        Me.munit5.Controls.Add(Me.Lbl_mUNIT_5_WAARDE)
        Me.munit5.Controls.Add(Me.hsb_unit5_w)
        Me.munit5.Controls.Add(Me.Cbo_unit5)
        Me.munit5.Location = New System.Drawing.Point(1126, 72)
        Me.munit5.Name = "munit5"
        Me.munit5.Size = New System.Drawing.Size(160, 146)
        Me.munit5.TabIndex = 13
        Me.munit5.TabStop = False
        '
        'Lbl_mUNIT_5_W_cop
        '
        Me.Lbl_mUNIT_5_W_cop.Location = New System.Drawing.Point(56, 98)
        Me.Lbl_mUNIT_5_W_cop.Name = "Lbl_mUNIT_5_W_cop"
        Me.Lbl_mUNIT_5_W_cop.Size = New System.Drawing.Size(87, 22)
        Me.Lbl_mUNIT_5_W_cop.TabIndex = 5
        Me.Lbl_mUNIT_5_W_cop.Text = "mUNIT_4_W_cop"
        '
        'hsb_unit5_w_cop
        '
        Me.hsb_unit5_w_cop.Location = New System.Drawing.Point(68, 122)
        Me.hsb_unit5_w_cop.Minimum = 1
        Me.hsb_unit5_w_cop.Name = "hsb_unit5_w_cop"
        Me.hsb_unit5_w_cop.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit5_w_cop.TabIndex = 4
        Me.hsb_unit5_w_cop.Value = 30
        '
        'munit5_pic
        '
        Me.munit5_pic.Image = CType(resources.GetObject("munit5_pic.Image"), System.Drawing.Image)
        Me.munit5_pic.Location = New System.Drawing.Point(48, 48)
        Me.munit5_pic.Name = "munit5_pic"
        Me.munit5_pic.Size = New System.Drawing.Size(51, 48)
        Me.munit5_pic.TabIndex = 3
        Me.munit5_pic.TabStop = False
        '
        'Lbl_mUNIT_5_WAARDE
        '
        Me.Lbl_mUNIT_5_WAARDE.Location = New System.Drawing.Point(0, 98)
        Me.Lbl_mUNIT_5_WAARDE.Name = "Lbl_mUNIT_5_WAARDE"
        Me.Lbl_mUNIT_5_WAARDE.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_mUNIT_5_WAARDE.TabIndex = 2
        Me.Lbl_mUNIT_5_WAARDE.Text = "UNIT_5_WAARDE"
        Me.Lbl_mUNIT_5_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsb_unit5_w
        '
        Me.hsb_unit5_w.Location = New System.Drawing.Point(4, 122)
        Me.hsb_unit5_w.Name = "hsb_unit5_w"
        Me.hsb_unit5_w.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit5_w.TabIndex = 1
        '
        'Cbo_unit5
        '
        Me.Cbo_unit5.Location = New System.Drawing.Point(0, 9)
        Me.Cbo_unit5.Name = "Cbo_unit5"
        Me.Cbo_unit5.Size = New System.Drawing.Size(133, 28)
        Me.Cbo_unit5.TabIndex = 0
        Me.Cbo_unit5.Text = "Cbo_unit5"
        '
        'munit4
        '
        Me.munit4.BackColor = System.Drawing.Color.Cyan
        Me.munit4.Controls.Add(Me.hsb_unit4_w_cop)
        Me.munit4.Controls.Add(Me.Lbl_mUNIT_4_W_cop)
        Me.munit4.Controls.Add(Me.munit4_pic)
        Me.munit4.Controls.Add(Me.Lbl_mUNIT_4_WAARDE)
        Me.munit4.Controls.Add(Me.hsb_unit4_w)
        Me.munit4.Controls.Add(Me.Cbo_unit4)
        Me.munit4.Location = New System.Drawing.Point(884, 72)
        Me.munit4.Name = "munit4"
        Me.munit4.Size = New System.Drawing.Size(160, 146)
        Me.munit4.TabIndex = 2
        Me.munit4.TabStop = False
        '
        'hsb_unit4_w_cop
        '
        Me.hsb_unit4_w_cop.Location = New System.Drawing.Point(68, 122)
        Me.hsb_unit4_w_cop.Minimum = 1
        Me.hsb_unit4_w_cop.Name = "hsb_unit4_w_cop"
        Me.hsb_unit4_w_cop.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit4_w_cop.TabIndex = 5
        Me.hsb_unit4_w_cop.Value = 30
        '
        'Lbl_mUNIT_4_W_cop
        '
        Me.Lbl_mUNIT_4_W_cop.Location = New System.Drawing.Point(56, 98)
        Me.Lbl_mUNIT_4_W_cop.Name = "Lbl_mUNIT_4_W_cop"
        Me.Lbl_mUNIT_4_W_cop.Size = New System.Drawing.Size(87, 22)
        Me.Lbl_mUNIT_4_W_cop.TabIndex = 4
        Me.Lbl_mUNIT_4_W_cop.Text = "UNIT_4_W_cop"
        '
        'munit4_pic
        '
        Me.munit4_pic.Image = CType(resources.GetObject("munit4_pic.Image"), System.Drawing.Image)
        Me.munit4_pic.Location = New System.Drawing.Point(48, 48)
        Me.munit4_pic.Name = "munit4_pic"
        Me.munit4_pic.Size = New System.Drawing.Size(51, 48)
        Me.munit4_pic.TabIndex = 3
        Me.munit4_pic.TabStop = False
        '
        'Lbl_mUNIT_4_WAARDE
        '
        Me.Lbl_mUNIT_4_WAARDE.Location = New System.Drawing.Point(0, 98)
        Me.Lbl_mUNIT_4_WAARDE.Name = "Lbl_mUNIT_4_WAARDE"
        Me.Lbl_mUNIT_4_WAARDE.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_mUNIT_4_WAARDE.TabIndex = 2
        Me.Lbl_mUNIT_4_WAARDE.Text = "UNIT_4_W"
        Me.Lbl_mUNIT_4_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsb_unit4_w
        '
        Me.hsb_unit4_w.Location = New System.Drawing.Point(4, 122)
        Me.hsb_unit4_w.Name = "hsb_unit4_w"
        Me.hsb_unit4_w.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit4_w.TabIndex = 1
        '
        'Cbo_unit4
        '
        Me.Cbo_unit4.Location = New System.Drawing.Point(3, 9)
        Me.Cbo_unit4.Name = "Cbo_unit4"
        Me.Cbo_unit4.Size = New System.Drawing.Size(133, 28)
        Me.Cbo_unit4.TabIndex = 0
        Me.Cbo_unit4.Text = "Cbo_unit4"
        '
        'munit3
        '
        Me.munit3.BackColor = System.Drawing.Color.Cyan
        Me.munit3.Controls.Add(Me.Lbl_mUNIT_3_W_cop)
        Me.munit3.Controls.Add(Me.hsb_unit3_w_cop)
        Me.munit3.Controls.Add(Me.munit3_pic)
        Me.munit3.Controls.Add(Me.Lbl_mUNIT_3_WAARDE)
        Me.munit3.Controls.Add(Me.hsb_unit3_w)
        Me.munit3.Controls.Add(Me.Cbo_unit3)
        Me.munit3.Location = New System.Drawing.Point(640, 72)
        Me.munit3.Name = "munit3"
        Me.munit3.Size = New System.Drawing.Size(160, 146)
        Me.munit3.TabIndex = 1
        Me.munit3.TabStop = False
        '
        'Lbl_mUNIT_3_W_cop
        '
        Me.Lbl_mUNIT_3_W_cop.Location = New System.Drawing.Point(56, 98)
        Me.Lbl_mUNIT_3_W_cop.Name = "Lbl_mUNIT_3_W_cop"
        Me.Lbl_mUNIT_3_W_cop.Size = New System.Drawing.Size(87, 22)
        Me.Lbl_mUNIT_3_W_cop.TabIndex = 5
        Me.Lbl_mUNIT_3_W_cop.Text = "UNIT_3_W_cop"
        '
        'hsb_unit3_w_cop
        '
        Me.hsb_unit3_w_cop.Location = New System.Drawing.Point(68, 122)
        Me.hsb_unit3_w_cop.Minimum = 1
        Me.hsb_unit3_w_cop.Name = "hsb_unit3_w_cop"
        Me.hsb_unit3_w_cop.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit3_w_cop.TabIndex = 4
        Me.hsb_unit3_w_cop.Value = 30
        '
        'munit3_pic
        '
        Me.munit3_pic.Image = CType(resources.GetObject("munit3_pic.Image"), System.Drawing.Image)
        Me.munit3_pic.Location = New System.Drawing.Point(48, 48)
        Me.munit3_pic.Name = "munit3_pic"
        Me.munit3_pic.Size = New System.Drawing.Size(51, 48)
        Me.munit3_pic.TabIndex = 3
        Me.munit3_pic.TabStop = False
        '
        'Lbl_mUNIT_3_WAARDE
        '
        Me.Lbl_mUNIT_3_WAARDE.Location = New System.Drawing.Point(0, 98)
        Me.Lbl_mUNIT_3_WAARDE.Name = "Lbl_mUNIT_3_WAARDE"
        Me.Lbl_mUNIT_3_WAARDE.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_mUNIT_3_WAARDE.TabIndex = 16
        Me.Lbl_mUNIT_3_WAARDE.Text = "UNIT_3_W"
        Me.Lbl_mUNIT_3_WAARDE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hsb_unit3_w
        '
        Me.hsb_unit3_w.Location = New System.Drawing.Point(4, 122)
        Me.hsb_unit3_w.Name = "hsb_unit3_w"
        Me.hsb_unit3_w.Size = New System.Drawing.Size(64, 16)
        Me.hsb_unit3_w.TabIndex = 1
        '
        'Cbo_unit3
        '
        Me.Cbo_unit3.Location = New System.Drawing.Point(0, 9)
        Me.Cbo_unit3.Name = "Cbo_unit3"
        Me.Cbo_unit3.Size = New System.Drawing.Size(133, 28)
        Me.Cbo_unit3.TabIndex = 0
        Me.Cbo_unit3.Text = "Cbo_unit3"
        '
        'mpomp
        '
        Me.mpomp.Image = CType(resources.GetObject("mpomp.Image"), System.Drawing.Image)
        Me.mpomp.Location = New System.Drawing.Point(0, 478)
        Me.mpomp.Name = "mpomp"
        Me.mpomp.Size = New System.Drawing.Size(51, 152)
        Me.mpomp.TabIndex = 34
        Me.mpomp.TabStop = False
        '
        'mwarmtewiel
        '
        Me.mwarmtewiel.Image = CType(resources.GetObject("mwarmtewiel.Image"), System.Drawing.Image)
        Me.mwarmtewiel.Location = New System.Drawing.Point(1208, 615)
        Me.mwarmtewiel.Name = "mwarmtewiel"
        Me.mwarmtewiel.Size = New System.Drawing.Size(51, 129)
        Me.mwarmtewiel.TabIndex = 35
        Me.mwarmtewiel.TabStop = False
        '
        'mverwarmen
        '
        Me.mverwarmen.Image = CType(resources.GetObject("mverwarmen.Image"), System.Drawing.Image)
        Me.mverwarmen.Location = New System.Drawing.Point(396, 592)
        Me.mverwarmen.Name = "mverwarmen"
        Me.mverwarmen.Size = New System.Drawing.Size(52, 48)
        Me.mverwarmen.TabIndex = 28
        Me.mverwarmen.TabStop = False
        '
        'mkoelen
        '
        Me.mkoelen.Image = CType(resources.GetObject("mkoelen.Image"), System.Drawing.Image)
        Me.mkoelen.Location = New System.Drawing.Point(447, 592)
        Me.mkoelen.Name = "mkoelen"
        Me.mkoelen.Size = New System.Drawing.Size(51, 48)
        Me.mkoelen.TabIndex = 29
        Me.mkoelen.TabStop = False
        '
        'mbevochtigen
        '
        Me.mbevochtigen.Image = CType(resources.GetObject("mbevochtigen.Image"), System.Drawing.Image)
        Me.mbevochtigen.Location = New System.Drawing.Point(516, 595)
        Me.mbevochtigen.Name = "mbevochtigen"
        Me.mbevochtigen.Size = New System.Drawing.Size(51, 48)
        Me.mbevochtigen.TabIndex = 30
        Me.mbevochtigen.TabStop = False
        '
        'kantherm_a
        '
        Me.kantherm_a.Image = CType(resources.GetObject("kantherm_a.Image"), System.Drawing.Image)
        Me.kantherm_a.Location = New System.Drawing.Point(1076, 657)
        Me.kantherm_a.Name = "kantherm_a"
        Me.kantherm_a.Size = New System.Drawing.Size(308, 198)
        Me.kantherm_a.TabIndex = 0
        Me.kantherm_a.TabStop = False
        '
        'mcondens_a
        '
        Me.mcondens_a.Image = CType(resources.GetObject("mcondens_a.Image"), System.Drawing.Image)
        Me.mcondens_a.Location = New System.Drawing.Point(576, 666)
        Me.mcondens_a.Name = "mcondens_a"
        Me.mcondens_a.Size = New System.Drawing.Size(64, 58)
        Me.mcondens_a.TabIndex = 25
        Me.mcondens_a.TabStop = False
        '
        'mcondens_b
        '
        Me.mcondens_b.Image = CType(resources.GetObject("mcondens_b.Image"), System.Drawing.Image)
        Me.mcondens_b.Location = New System.Drawing.Point(640, 666)
        Me.mcondens_b.Name = "mcondens_b"
        Me.mcondens_b.Size = New System.Drawing.Size(64, 58)
        Me.mcondens_b.TabIndex = 26
        Me.mcondens_b.TabStop = False
        '
        'mcondens_c
        '
        Me.mcondens_c.Image = CType(resources.GetObject("mcondens_c.Image"), System.Drawing.Image)
        Me.mcondens_c.Location = New System.Drawing.Point(704, 666)
        Me.mcondens_c.Name = "mcondens_c"
        Me.mcondens_c.Size = New System.Drawing.Size(64, 58)
        Me.mcondens_c.TabIndex = 27
        Me.mcondens_c.TabStop = False
        '
        'pbx_kantherm
        '
        Me.pbx_kantherm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx_kantherm.Image = CType(resources.GetObject("pbx_kantherm.Image"), System.Drawing.Image)
        Me.pbx_kantherm.Location = New System.Drawing.Point(1152, 549)
        Me.pbx_kantherm.Name = "pbx_kantherm"
        Me.pbx_kantherm.Size = New System.Drawing.Size(162, 102)
        Me.pbx_kantherm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx_kantherm.TabIndex = 83
        Me.pbx_kantherm.TabStop = False
        '
        'pbx_k_wtw
        '
        Me.pbx_k_wtw.Location = New System.Drawing.Point(448, 234)
        Me.pbx_k_wtw.Name = "pbx_k_wtw"
        Me.pbx_k_wtw.Size = New System.Drawing.Size(51, 117)
        Me.pbx_k_wtw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_k_wtw.TabIndex = 38
        Me.pbx_k_wtw.TabStop = False
        '
        'warmtepomp
        '
        Me.warmtepomp.Image = CType(resources.GetObject("warmtepomp.Image"), System.Drawing.Image)
        Me.warmtepomp.Location = New System.Drawing.Point(288, 595)
        Me.warmtepomp.Name = "warmtepomp"
        Me.warmtepomp.Size = New System.Drawing.Size(102, 48)
        Me.warmtepomp.TabIndex = 92
        Me.warmtepomp.TabStop = False
        '
        'mventilator
        '
        Me.mventilator.Image = CType(resources.GetObject("mventilator.Image"), System.Drawing.Image)
        Me.mventilator.Location = New System.Drawing.Point(678, 562)
        Me.mventilator.Name = "mventilator"
        Me.mventilator.Size = New System.Drawing.Size(52, 48)
        Me.mventilator.TabIndex = 31
        Me.mventilator.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'mleeg
        '
        Me.mleeg.Location = New System.Drawing.Point(590, 666)
        Me.mleeg.Name = "mleeg"
        Me.mleeg.Size = New System.Drawing.Size(51, 48)
        Me.mleeg.TabIndex = 34
        Me.mleeg.TabStop = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1464, 752)
        Me.Controls.Add(Me.munits)
        Me.Controls.Add(Me.mleeg)
        Me.Name = "Form4"
        Me.Text = "Form4b"
        CType(Me.pbx_munit7a_c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.munits.ResumeLayout(False)
        Me.munits.PerformLayout()
        CType(Me.pbx_munit8_c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_wtw_2.ResumeLayout(False)
        Me.fra_wtw_1.ResumeLayout(False)
        CType(Me.pbx_heatpump2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit7b_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit2a_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_plus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heatexchange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_heatpump, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_unit7a.ResumeLayout(False)
        Me.fra_unit2a.ResumeLayout(False)
        Me.fra_unit6b.ResumeLayout(False)
        Me.fra_unit1b.ResumeLayout(False)
        CType(Me.warmtepomp_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_unit5_kw.ResumeLayout(False)
        Me.fra_unit4_kw.ResumeLayout(False)
        Me.fra_unit3_kw.ResumeLayout(False)
        Me.mbuitenunit.ResumeLayout(False)
        CType(Me.warmtewiel_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.warmtewiel_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kantherm_b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_unit7b.ResumeLayout(False)
        CType(Me.Pbx_unit7b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_qm_toev.ResumeLayout(False)
        Me.fra_unit8.ResumeLayout(False)
        Me.fra_unit1a.ResumeLayout(False)
        Me.fra_unit5.ResumeLayout(False)
        Me.fra_unit4.ResumeLayout(False)
        Me.fra_unit3.ResumeLayout(False)
        Me.fra_unit2b.ResumeLayout(False)
        CType(Me.Pbx_unit2b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_wtw_a.ResumeLayout(False)
        CType(Me.pbx_munit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit5_c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.evmelor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.warmtepomp_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.warmtewiel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kantherm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kruisstroomwisselaar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.twincoil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_compressor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_evaporator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_condensor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_wtw_T.ResumeLayout(False)
        CType(Me.pbx_munit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kleppen_3.ResumeLayout(False)
        CType(Me.pbx_munit4_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit3_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit2b_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_munit1_c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.munit6a.ResumeLayout(False)
        Me.munit5.ResumeLayout(False)
        CType(Me.munit5_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.munit4.ResumeLayout(False)
        CType(Me.munit4_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.munit3.ResumeLayout(False)
        CType(Me.munit3_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mpomp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mwarmtewiel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mverwarmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mkoelen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mbevochtigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kantherm_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mcondens_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mcondens_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mcondens_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_kantherm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_k_wtw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.warmtepomp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mventilator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mleeg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
