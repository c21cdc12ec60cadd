<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class all_forms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_forms))
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Fertilizer0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_fertilizer0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fertilizer1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_fertilizer1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fertilizer2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_fertilizer2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fertilizer3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_fertilizer3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e_p_b = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.fuel_clb = New System.Windows.Forms.CheckedListBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tractor_clb = New System.Windows.Forms.CheckedListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.soil_type_clb = New System.Windows.Forms.CheckedListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Eff_pump_nad = New System.Windows.Forms.NumericUpDown()
        Me.motor_clb = New System.Windows.Forms.CheckedListBox()
        Me.desal_clb = New System.Windows.Forms.CheckedListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.irrig_cb = New System.Windows.Forms.CheckBox()
        Me.Crop_info = New System.Windows.Forms.DataGridView()
        Me.Crop_in_rot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrep_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yield_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GE_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prot_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fat_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ash_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fres_ci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.seed_dgv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_burn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.irrig_type_num = New System.Windows.Forms.CheckedListBox()
        Me.depth_nad = New System.Windows.Forms.Label()
        Me.pump_depth_nad = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sowing_clb = New System.Windows.Forms.CheckedListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.tillage_info = New System.Windows.Forms.DataGridView()
        Me.name_tool_c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_op = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.depth_dgv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spacing_dgv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.transport_input_nad = New System.Windows.Forms.NumericUpDown()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.transport_input_distance_nad = New System.Windows.Forms.NumericUpDown()
        Me.transport_input_amount_nad = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.distance_train_nad = New System.Windows.Forms.NumericUpDown()
        Me.distance_sea_nad = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.distance_labor_nad = New System.Windows.Forms.NumericUpDown()
        Me.additional_labor_nad = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.distance_nad = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dry_pc_nad = New System.Windows.Forms.NumericUpDown()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.op_info = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.width_oi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.materials_dgv = New System.Windows.Forms.DataGridView()
        Me.Cropx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yield = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.irrigation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kg_pesti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MenuStrip4 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.result_dgv = New System.Windows.Forms.DataGridView()
        Me.Cropz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.result3_dgv = New System.Windows.Forms.DataGridView()
        Me.cropy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.MenuStrip5 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Eff_pump_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Crop_info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pump_depth_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tillage_info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transport_input_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transport_input_distance_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transport_input_amount_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.distance_train_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.distance_sea_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.distance_labor_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.additional_labor_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.distance_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dry_pc_nad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op_info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.materials_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.result_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.result3_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fertilizer0
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertilizer0.DefaultCellStyle = DataGridViewCellStyle1
        Me.Fertilizer0.HeaderText = "E. irrigation"
        Me.Fertilizer0.MinimumWidth = 6
        Me.Fertilizer0.Name = "Fertilizer0"
        Me.Fertilizer0.ReadOnly = True
        Me.Fertilizer0.Width = 75
        '
        'Rate_fertilizer0
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate_fertilizer0.DefaultCellStyle = DataGridViewCellStyle2
        Me.Rate_fertilizer0.HeaderText = "E. fertilizer mat."
        Me.Rate_fertilizer0.MinimumWidth = 6
        Me.Rate_fertilizer0.Name = "Rate_fertilizer0"
        Me.Rate_fertilizer0.ReadOnly = True
        Me.Rate_fertilizer0.Width = 75
        '
        'Fertilizer1
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertilizer1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Fertilizer1.HeaderText = "E. fertilizer app."
        Me.Fertilizer1.MinimumWidth = 6
        Me.Fertilizer1.Name = "Fertilizer1"
        Me.Fertilizer1.ReadOnly = True
        Me.Fertilizer1.Width = 75
        '
        'Rate_fertilizer1
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate_fertilizer1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Rate_fertilizer1.HeaderText = "E. seed"
        Me.Rate_fertilizer1.MinimumWidth = 6
        Me.Rate_fertilizer1.Name = "Rate_fertilizer1"
        Me.Rate_fertilizer1.ReadOnly = True
        Me.Rate_fertilizer1.Width = 75
        '
        'Fertilizer2
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertilizer2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Fertilizer2.HeaderText = "E. sowing oper."
        Me.Fertilizer2.MinimumWidth = 6
        Me.Fertilizer2.Name = "Fertilizer2"
        Me.Fertilizer2.ReadOnly = True
        Me.Fertilizer2.Width = 75
        '
        'Rate_fertilizer2
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate_fertilizer2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Rate_fertilizer2.HeaderText = "E. tillage"
        Me.Rate_fertilizer2.MinimumWidth = 6
        Me.Rate_fertilizer2.Name = "Rate_fertilizer2"
        Me.Rate_fertilizer2.ReadOnly = True
        Me.Rate_fertilizer2.Width = 75
        '
        'Fertilizer3
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertilizer3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Fertilizer3.HeaderText = "E. harvest"
        Me.Fertilizer3.MinimumWidth = 6
        Me.Fertilizer3.Name = "Fertilizer3"
        Me.Fertilizer3.ReadOnly = True
        Me.Fertilizer3.Width = 75
        '
        'Rate_fertilizer3
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate_fertilizer3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Rate_fertilizer3.HeaderText = "E. pesticide app."
        Me.Rate_fertilizer3.MinimumWidth = 6
        Me.Rate_fertilizer3.Name = "Rate_fertilizer3"
        Me.Rate_fertilizer3.ReadOnly = True
        Me.Rate_fertilizer3.Width = 75
        '
        'cost
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost.DefaultCellStyle = DataGridViewCellStyle9
        Me.cost.HeaderText = "E. pesticide mat."
        Me.cost.MinimumWidth = 6
        Me.cost.Name = "cost"
        Me.cost.ReadOnly = True
        Me.cost.Width = 75
        '
        'e_p_b
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_p_b.DefaultCellStyle = DataGridViewCellStyle10
        Me.e_p_b.HeaderText = "E. drying"
        Me.e_p_b.MinimumWidth = 6
        Me.e_p_b.Name = "e_p_b"
        Me.e_p_b.ReadOnly = True
        Me.e_p_b.Width = 75
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(12, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1113, 671)
        Me.Panel1.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1110, 669)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.fuel_clb)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.tractor_clb)
        Me.TabPage1.Controls.Add(Me.ListBox9)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.soil_type_clb)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Eff_pump_nad)
        Me.TabPage1.Controls.Add(Me.motor_clb)
        Me.TabPage1.Controls.Add(Me.desal_clb)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.ListBox2)
        Me.TabPage1.Controls.Add(Me.irrig_cb)
        Me.TabPage1.Controls.Add(Me.Crop_info)
        Me.TabPage1.Controls.Add(Me.irrig_type_num)
        Me.TabPage1.Controls.Add(Me.depth_nad)
        Me.TabPage1.Controls.Add(Me.pump_depth_nad)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.MenuStrip1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1102, 643)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Crops"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(45, 145)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(182, 24)
        Me.ComboBox1.TabIndex = 62
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(851, 479)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 16)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Tractor fuel"
        '
        'fuel_clb
        '
        Me.fuel_clb.CheckOnClick = True
        Me.fuel_clb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fuel_clb.FormattingEnabled = True
        Me.fuel_clb.Items.AddRange(New Object() {"Gasoline", "Diesel"})
        Me.fuel_clb.Location = New System.Drawing.Point(801, 498)
        Me.fuel_clb.MultiColumn = True
        Me.fuel_clb.Name = "fuel_clb"
        Me.fuel_clb.Size = New System.Drawing.Size(261, 21)
        Me.fuel_clb.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(563, 479)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 16)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Tractor"
        '
        'tractor_clb
        '
        Me.tractor_clb.CheckOnClick = True
        Me.tractor_clb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tractor_clb.FormattingEnabled = True
        Me.tractor_clb.Items.AddRange(New Object() {"2-wheel drive", "front wheel drive", "4-wheel drive"})
        Me.tractor_clb.Location = New System.Drawing.Point(566, 498)
        Me.tractor_clb.Name = "tractor_clb"
        Me.tractor_clb.Size = New System.Drawing.Size(215, 38)
        Me.tractor_clb.TabIndex = 56
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 16
        Me.ListBox9.Location = New System.Drawing.Point(270, 146)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(181, 20)
        Me.ListBox9.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 347)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 16)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Soil"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(335, 347)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Water"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(554, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Motor"
        '
        'soil_type_clb
        '
        Me.soil_type_clb.CheckOnClick = True
        Me.soil_type_clb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soil_type_clb.FormattingEnabled = True
        Me.soil_type_clb.Items.AddRange(New Object() {"Sandy", "Sandy loam", "Loam", "Silty loam", "Clay loam", "Clay"})
        Me.soil_type_clb.Location = New System.Drawing.Point(44, 365)
        Me.soil_type_clb.Name = "soil_type_clb"
        Me.soil_type_clb.Size = New System.Drawing.Size(143, 106)
        Me.soil_type_clb.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(800, 433)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Pump efficiency  (%)"
        '
        'Eff_pump_nad
        '
        Me.Eff_pump_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eff_pump_nad.Location = New System.Drawing.Point(1009, 429)
        Me.Eff_pump_nad.Name = "Eff_pump_nad"
        Me.Eff_pump_nad.Size = New System.Drawing.Size(53, 22)
        Me.Eff_pump_nad.TabIndex = 49
        Me.Eff_pump_nad.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        'motor_clb
        '
        Me.motor_clb.CheckOnClick = True
        Me.motor_clb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motor_clb.FormattingEnabled = True
        Me.motor_clb.Items.AddRange(New Object() {"Electric", "Diesel"})
        Me.motor_clb.Location = New System.Drawing.Point(557, 365)
        Me.motor_clb.MultiColumn = True
        Me.motor_clb.Name = "motor_clb"
        Me.motor_clb.Size = New System.Drawing.Size(261, 21)
        Me.motor_clb.TabIndex = 48
        '
        'desal_clb
        '
        Me.desal_clb.CheckOnClick = True
        Me.desal_clb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desal_clb.FormattingEnabled = True
        Me.desal_clb.Items.AddRange(New Object() {"Not desalinized", "Desalinized (brackish)", "Desalinized (sea)"})
        Me.desal_clb.Location = New System.Drawing.Point(336, 365)
        Me.desal_clb.Name = "desal_clb"
        Me.desal_clb.Size = New System.Drawing.Size(182, 38)
        Me.desal_clb.TabIndex = 47
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(948, 576)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 45)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "↺"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox2.ErrorImage = My.Resources.Resources.combi_logo
        Me.PictureBox2.Image = My.Resources.Resources.combi_logo
        Me.PictureBox2.InitialImage = My.Resources.Resources.combi_logo
        Me.PictureBox2.Location = New System.Drawing.Point(837, 27)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(225, 78)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 43
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.logo_crop_e_bal_3_crop_ET
        Me.PictureBox1.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(65, 81)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(159, 39)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(17, 30)
        Me.ListBox2.TabIndex = 40
        Me.ListBox2.Visible = False
        '
        'irrig_cb
        '
        Me.irrig_cb.AutoSize = True
        Me.irrig_cb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.irrig_cb.Location = New System.Drawing.Point(193, 344)
        Me.irrig_cb.Name = "irrig_cb"
        Me.irrig_cb.Size = New System.Drawing.Size(78, 20)
        Me.irrig_cb.TabIndex = 39
        Me.irrig_cb.Text = "Irrigation"
        Me.irrig_cb.UseVisualStyleBackColor = True
        '
        'Crop_info
        '
        Me.Crop_info.AllowUserToAddRows = False
        Me.Crop_info.AllowUserToDeleteRows = False
        Me.Crop_info.AllowUserToResizeColumns = False
        Me.Crop_info.AllowUserToResizeRows = False
        Me.Crop_info.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Crop_info.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Crop_info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Crop_in_rot, Me.nrep_ci, Me.Yield_ci, Me.GE_ci, Me.prot_ci, Me.fat_ci, Me.ash_ci, Me.fres_ci, Me.seed_dgv, Me.Check_burn})
        Me.Crop_info.Location = New System.Drawing.Point(44, 172)
        Me.Crop_info.Name = "Crop_info"
        Me.Crop_info.RowHeadersVisible = False
        Me.Crop_info.RowHeadersWidth = 51
        Me.Crop_info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Crop_info.Size = New System.Drawing.Size(854, 150)
        Me.Crop_info.TabIndex = 38
        '
        'Crop_in_rot
        '
        Me.Crop_in_rot.DataPropertyName = "listbox2.items"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crop_in_rot.DefaultCellStyle = DataGridViewCellStyle11
        Me.Crop_in_rot.HeaderText = "Crop"
        Me.Crop_in_rot.MinimumWidth = 6
        Me.Crop_in_rot.Name = "Crop_in_rot"
        Me.Crop_in_rot.Width = 180
        '
        'nrep_ci
        '
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nrep_ci.DefaultCellStyle = DataGridViewCellStyle12
        Me.nrep_ci.HeaderText = "Repeat"
        Me.nrep_ci.MinimumWidth = 6
        Me.nrep_ci.Name = "nrep_ci"
        Me.nrep_ci.Width = 60
        '
        'Yield_ci
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yield_ci.DefaultCellStyle = DataGridViewCellStyle13
        Me.Yield_ci.HeaderText = "Yield (kg/ha)"
        Me.Yield_ci.MinimumWidth = 6
        Me.Yield_ci.Name = "Yield_ci"
        Me.Yield_ci.ToolTipText = "Input your values"
        Me.Yield_ci.Width = 80
        '
        'GE_ci
        '
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GE_ci.DefaultCellStyle = DataGridViewCellStyle14
        Me.GE_ci.HeaderText = "Gross Energy (MJ/kg DM)"
        Me.GE_ci.MinimumWidth = 6
        Me.GE_ci.Name = "GE_ci"
        Me.GE_ci.ToolTipText = "Typical values are shown"
        Me.GE_ci.Width = 80
        '
        'prot_ci
        '
        Me.prot_ci.HeaderText = "Protein (% DM)"
        Me.prot_ci.MinimumWidth = 6
        Me.prot_ci.Name = "prot_ci"
        Me.prot_ci.ToolTipText = "Typical values are shown"
        Me.prot_ci.Width = 80
        '
        'fat_ci
        '
        Me.fat_ci.HeaderText = "Fat (% DM)"
        Me.fat_ci.MinimumWidth = 6
        Me.fat_ci.Name = "fat_ci"
        Me.fat_ci.ToolTipText = "Typical values are shown"
        Me.fat_ci.Width = 80
        '
        'ash_ci
        '
        Me.ash_ci.HeaderText = "Ash (% DM)"
        Me.ash_ci.MinimumWidth = 6
        Me.ash_ci.Name = "ash_ci"
        Me.ash_ci.ToolTipText = "Typical values are shown"
        Me.ash_ci.Width = 80
        '
        'fres_ci
        '
        Me.fres_ci.HeaderText = "%residue in field"
        Me.fres_ci.MinimumWidth = 6
        Me.fres_ci.Name = "fres_ci"
        Me.fres_ci.Width = 80
        '
        'seed_dgv
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seed_dgv.DefaultCellStyle = DataGridViewCellStyle15
        Me.seed_dgv.HeaderText = "Seed (kg/ha) ?"
        Me.seed_dgv.MinimumWidth = 6
        Me.seed_dgv.Name = "seed_dgv"
        Me.seed_dgv.ToolTipText = "Fresh weight per crop year"
        Me.seed_dgv.Width = 80
        '
        'Check_burn
        '
        Me.Check_burn.HeaderText = "Burning residues"
        Me.Check_burn.MinimumWidth = 6
        Me.Check_burn.Name = "Check_burn"
        Me.Check_burn.Width = 50
        '
        'irrig_type_num
        '
        Me.irrig_type_num.CheckOnClick = True
        Me.irrig_type_num.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.irrig_type_num.FormattingEnabled = True
        Me.irrig_type_num.Items.AddRange(New Object() {"Drip", "Sprinkler", "Pivot", "Surface"})
        Me.irrig_type_num.Location = New System.Drawing.Point(193, 365)
        Me.irrig_type_num.Name = "irrig_type_num"
        Me.irrig_type_num.Size = New System.Drawing.Size(116, 55)
        Me.irrig_type_num.TabIndex = 37
        '
        'depth_nad
        '
        Me.depth_nad.AutoSize = True
        Me.depth_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.depth_nad.Location = New System.Drawing.Point(554, 431)
        Me.depth_nad.Name = "depth_nad"
        Me.depth_nad.Size = New System.Drawing.Size(120, 16)
        Me.depth_nad.TabIndex = 36
        Me.depth_nad.Text = "Pumping depth (m)"
        '
        'pump_depth_nad
        '
        Me.pump_depth_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pump_depth_nad.Location = New System.Drawing.Point(741, 429)
        Me.pump_depth_nad.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.pump_depth_nad.Name = "pump_depth_nad"
        Me.pump_depth_nad.Size = New System.Drawing.Size(53, 22)
        Me.pump_depth_nad.TabIndex = 35
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(1009, 576)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 45)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "▶"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(155, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 24)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Energy balance of agriculture I"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(233, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 30)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1096, 24)
        Me.MenuStrip1.TabIndex = 61
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.InfoToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem2.Text = "1"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem3.Text = "2"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem4.Text = "3"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem5.Text = "4"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.sowing_clb)
        Me.TabPage2.Controls.Add(Me.ListBox3)
        Me.TabPage2.Controls.Add(Me.tillage_info)
        Me.TabPage2.Controls.Add(Me.ListBox4)
        Me.TabPage2.Controls.Add(Me.MenuStrip2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1102, 643)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Tillage and sowing"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(706, 410)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(384, 23)
        Me.Button21.TabIndex = 54
        Me.Button21.Text = "Delete last operation"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.logo_crop_e_bal_3_crop_ET
        Me.PictureBox3.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 53
        Me.PictureBox3.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(909, 585)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(53, 45)
        Me.Button7.TabIndex = 52
        Me.Button7.Text = "↺"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(382, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 15)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Sowing operations"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 15)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Tillage operations"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(977, 585)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 45)
        Me.Button8.TabIndex = 48
        Me.Button8.Text = "▶"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(155, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(301, 24)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Energy balance of agriculture II"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox4.ErrorImage = My.Resources.Resources.combi_logo
        Me.PictureBox4.Image = My.Resources.Resources.combi_logo
        Me.PictureBox4.InitialImage = My.Resources.Resources.combi_logo
        Me.PictureBox4.Location = New System.Drawing.Point(829, 27)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(230, 81)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 46
        Me.PictureBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(45, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 18)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Label9"
        '
        'sowing_clb
        '
        Me.sowing_clb.FormattingEnabled = True
        Me.sowing_clb.Items.AddRange(New Object() {"Row crop drill/ prepared seedbed mounted", "Row crop drill/ prepared seedbed drawn", "Row crop drill/ prepared seedbed drawn +fertilizer", "Row crop drill/ no-till + fertilizer+herbicide", "Row crop drill/ zone-till + fertilizer+herbicide", "Grain drill w/press wheels", "Grain drill/ no-till", "Hoe drill/ primary tillage", "Hoe drill/ secondary  tillage", "Pneumatic drill"})
        Me.sowing_clb.Location = New System.Drawing.Point(357, 171)
        Me.sowing_clb.Name = "sowing_clb"
        Me.sowing_clb.Size = New System.Drawing.Size(343, 154)
        Me.sowing_clb.TabIndex = 44
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(674, 30)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(39, 30)
        Me.ListBox3.TabIndex = 43
        Me.ListBox3.Visible = False
        '
        'tillage_info
        '
        Me.tillage_info.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.tillage_info.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tillage_info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.name_tool_c1, Me.N_op, Me.depth_dgv1, Me.Spacing_dgv1})
        Me.tillage_info.Location = New System.Drawing.Point(706, 171)
        Me.tillage_info.Name = "tillage_info"
        Me.tillage_info.RowHeadersVisible = False
        Me.tillage_info.RowHeadersWidth = 51
        Me.tillage_info.Size = New System.Drawing.Size(384, 233)
        Me.tillage_info.TabIndex = 42
        '
        'name_tool_c1
        '
        Me.name_tool_c1.HeaderText = "Operation"
        Me.name_tool_c1.MinimumWidth = 6
        Me.name_tool_c1.Name = "name_tool_c1"
        Me.name_tool_c1.Width = 250
        '
        'N_op
        '
        Me.N_op.HeaderText = "#"
        Me.N_op.MinimumWidth = 6
        Me.N_op.Name = "N_op"
        Me.N_op.Width = 30
        '
        'depth_dgv1
        '
        Me.depth_dgv1.HeaderText = "Depth (cm)"
        Me.depth_dgv1.MinimumWidth = 6
        Me.depth_dgv1.Name = "depth_dgv1"
        Me.depth_dgv1.Width = 50
        '
        'Spacing_dgv1
        '
        Me.Spacing_dgv1.HeaderText = "Spacing (cm) (?)"
        Me.Spacing_dgv1.MinimumWidth = 6
        Me.Spacing_dgv1.Name = "Spacing_dgv1"
        Me.Spacing_dgv1.ToolTipText = "NR: not required"
        Me.Spacing_dgv1.Width = 50
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(17, 171)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(334, 424)
        Me.ListBox4.TabIndex = 40
        '
        'MenuStrip2
        '
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1096, 24)
        Me.MenuStrip2.TabIndex = 55
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.InfoToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem6.Text = "1"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem7.Text = "2"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem8.Text = "3"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem9.Text = "4"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Button22)
        Me.TabPage3.Controls.Add(Me.PictureBox5)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.transport_input_nad)
        Me.TabPage3.Controls.Add(Me.Button20)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.transport_input_distance_nad)
        Me.TabPage3.Controls.Add(Me.transport_input_amount_nad)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.distance_train_nad)
        Me.TabPage3.Controls.Add(Me.distance_sea_nad)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.distance_labor_nad)
        Me.TabPage3.Controls.Add(Me.additional_labor_nad)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.ListBox5)
        Me.TabPage3.Controls.Add(Me.ListBox6)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.distance_nad)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.dry_pc_nad)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.ListBox7)
        Me.TabPage3.Controls.Add(Me.op_info)
        Me.TabPage3.Controls.Add(Me.ListBox8)
        Me.TabPage3.Controls.Add(Me.MenuStrip3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1102, 643)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Other operations"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(644, 371)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(409, 23)
        Me.Button22.TabIndex = 96
        Me.Button22.Text = "Delete last operation"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = My.Resources.Resources.logo_crop_e_bal_3_crop_ET
        Me.PictureBox5.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 95
        Me.PictureBox5.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(894, 503)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 16)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "km"
        '
        'transport_input_nad
        '
        Me.transport_input_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transport_input_nad.Location = New System.Drawing.Point(998, 501)
        Me.transport_input_nad.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.transport_input_nad.Name = "transport_input_nad"
        Me.transport_input_nad.Size = New System.Drawing.Size(55, 22)
        Me.transport_input_nad.TabIndex = 93
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(863, 500)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(25, 22)
        Me.Button20.TabIndex = 92
        Me.Button20.Text = ">"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(738, 503)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 16)
        Me.Label24.TabIndex = 91
        Me.Label24.Text = "km"
        '
        'transport_input_distance_nad
        '
        Me.transport_input_distance_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transport_input_distance_nad.Location = New System.Drawing.Point(780, 501)
        Me.transport_input_distance_nad.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.transport_input_distance_nad.Name = "transport_input_distance_nad"
        Me.transport_input_distance_nad.Size = New System.Drawing.Size(55, 22)
        Me.transport_input_distance_nad.TabIndex = 90
        '
        'transport_input_amount_nad
        '
        Me.transport_input_amount_nad.DecimalPlaces = 1
        Me.transport_input_amount_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transport_input_amount_nad.Location = New System.Drawing.Point(677, 501)
        Me.transport_input_amount_nad.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.transport_input_amount_nad.Name = "transport_input_amount_nad"
        Me.transport_input_amount_nad.Size = New System.Drawing.Size(55, 22)
        Me.transport_input_amount_nad.TabIndex = 89
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(466, 503)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 16)
        Me.Label23.TabIndex = 88
        Me.Label23.Text = "Transport inputs t"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(904, 585)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 45)
        Me.Button10.TabIndex = 87
        Me.Button10.Text = "↺"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(627, 540)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 16)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Train"
        '
        'distance_train_nad
        '
        Me.distance_train_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance_train_nad.Location = New System.Drawing.Point(762, 538)
        Me.distance_train_nad.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.distance_train_nad.Name = "distance_train_nad"
        Me.distance_train_nad.Size = New System.Drawing.Size(63, 22)
        Me.distance_train_nad.TabIndex = 85
        '
        'distance_sea_nad
        '
        Me.distance_sea_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance_sea_nad.Location = New System.Drawing.Point(961, 538)
        Me.distance_sea_nad.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.distance_sea_nad.Name = "distance_sea_nad"
        Me.distance_sea_nad.Size = New System.Drawing.Size(92, 22)
        Me.distance_sea_nad.TabIndex = 84
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(852, 540)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 16)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "Sea "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(696, 469)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 16)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "Distance for labor (km)"
        '
        'distance_labor_nad
        '
        Me.distance_labor_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance_labor_nad.Location = New System.Drawing.Point(998, 467)
        Me.distance_labor_nad.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.distance_labor_nad.Name = "distance_labor_nad"
        Me.distance_labor_nad.Size = New System.Drawing.Size(55, 22)
        Me.distance_labor_nad.TabIndex = 81
        '
        'additional_labor_nad
        '
        Me.additional_labor_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.additional_labor_nad.Location = New System.Drawing.Point(998, 411)
        Me.additional_labor_nad.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.additional_labor_nad.Name = "additional_labor_nad"
        Me.additional_labor_nad.Size = New System.Drawing.Size(55, 22)
        Me.additional_labor_nad.TabIndex = 80
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(696, 417)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(139, 16)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Additional labor (h/ha)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(41, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 16)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Pesticides"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(41, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 16)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Fertilizers"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(41, 297)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 16)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Harvest"
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 15
        Me.ListBox5.Location = New System.Drawing.Point(44, 251)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(342, 34)
        Me.ListBox5.TabIndex = 73
        '
        'ListBox6
        '
        Me.ListBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 15
        Me.ListBox6.Location = New System.Drawing.Point(44, 191)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(342, 34)
        Me.ListBox6.TabIndex = 72
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(150, 540)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(189, 16)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "Transport distance (km): Road"
        '
        'distance_nad
        '
        Me.distance_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance_nad.Location = New System.Drawing.Point(504, 538)
        Me.distance_nad.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.distance_nad.Name = "distance_nad"
        Me.distance_nad.Size = New System.Drawing.Size(63, 22)
        Me.distance_nad.TabIndex = 69
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(696, 445)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(129, 16)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "Drying (% wet mass)"
        '
        'dry_pc_nad
        '
        Me.dry_pc_nad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dry_pc_nad.Location = New System.Drawing.Point(998, 439)
        Me.dry_pc_nad.Name = "dry_pc_nad"
        Me.dry_pc_nad.Size = New System.Drawing.Size(55, 22)
        Me.dry_pc_nad.TabIndex = 67
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(979, 585)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 45)
        Me.Button13.TabIndex = 66
        Me.Button13.Text = "▶"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(41, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 18)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(155, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(306, 24)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Energy balance of agriculture III"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox6.ErrorImage = My.Resources.Resources.combi_logo
        Me.PictureBox6.Image = My.Resources.Resources.combi_logo
        Me.PictureBox6.InitialImage = My.Resources.Resources.combi_logo
        Me.PictureBox6.Location = New System.Drawing.Point(828, 27)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(225, 78)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 63
        Me.PictureBox6.TabStop = False
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(153, 91)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(46, 17)
        Me.ListBox7.TabIndex = 62
        Me.ListBox7.Visible = False
        '
        'op_info
        '
        Me.op_info.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.op_info.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.op_info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.width_oi, Me.Column1})
        Me.op_info.Location = New System.Drawing.Point(644, 167)
        Me.op_info.Name = "op_info"
        Me.op_info.RowHeadersVisible = False
        Me.op_info.RowHeadersWidth = 51
        Me.op_info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.op_info.Size = New System.Drawing.Size(409, 198)
        Me.op_info.TabIndex = 61
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Operation"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 280
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "#"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 30
        '
        'width_oi
        '
        Me.width_oi.HeaderText = "Width (m)"
        Me.width_oi.MinimumWidth = 6
        Me.width_oi.Name = "width_oi"
        Me.width_oi.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "Feed rate (t/hour)"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'ListBox8
        '
        Me.ListBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 15
        Me.ListBox8.Location = New System.Drawing.Point(44, 316)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(342, 154)
        Me.ListBox8.TabIndex = 59
        '
        'MenuStrip3
        '
        Me.MenuStrip3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem2})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(1102, 24)
        Me.MenuStrip3.TabIndex = 97
        Me.MenuStrip3.Text = "MenuStrip3"
        '
        'InfoToolStripMenuItem2
        '
        Me.InfoToolStripMenuItem2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.InfoToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13})
        Me.InfoToolStripMenuItem2.Name = "InfoToolStripMenuItem2"
        Me.InfoToolStripMenuItem2.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem2.Text = "Info"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem10.Text = "1"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem11.Text = "2"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem12.Text = "3"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem13.Text = "4"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.materials_dgv)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.MenuStrip4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1102, 643)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Materials"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = My.Resources.Resources.logo_crop_e_bal_3_crop_ET
        Me.PictureBox7.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 47
        Me.PictureBox7.TabStop = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(891, 580)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(53, 45)
        Me.Button15.TabIndex = 46
        Me.Button15.Text = "↺"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(952, 580)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(53, 45)
        Me.Button16.TabIndex = 44
        Me.Button16.Text = "▶"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox8.ErrorImage = My.Resources.Resources.combi_logo
        Me.PictureBox8.Image = My.Resources.Resources.combi_logo
        Me.PictureBox8.InitialImage = My.Resources.Resources.combi_logo
        Me.PictureBox8.Location = New System.Drawing.Point(818, 27)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(226, 81)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 43
        Me.PictureBox8.TabStop = False
        '
        'materials_dgv
        '
        Me.materials_dgv.AllowUserToDeleteRows = False
        Me.materials_dgv.AllowUserToResizeColumns = False
        Me.materials_dgv.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.materials_dgv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.materials_dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.materials_dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cropx, Me.Yield, Me.N_rate, Me.P_rate, Me.K_rate, Me.irrigation, Me.kg_pesti, Me.Column4, Me.Column3, Me.DataGridViewTextBoxColumn3, Me.Column2, Me.Column5})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.materials_dgv.DefaultCellStyle = DataGridViewCellStyle16
        Me.materials_dgv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.materials_dgv.Location = New System.Drawing.Point(44, 180)
        Me.materials_dgv.Name = "materials_dgv"
        Me.materials_dgv.RowHeadersVisible = False
        Me.materials_dgv.RowHeadersWidth = 51
        Me.materials_dgv.Size = New System.Drawing.Size(845, 266)
        Me.materials_dgv.TabIndex = 42
        '
        'Cropx
        '
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cropx.DefaultCellStyle = DataGridViewCellStyle17
        Me.Cropx.DividerWidth = 1
        Me.Cropx.HeaderText = "Crop"
        Me.Cropx.MinimumWidth = 6
        Me.Cropx.Name = "Cropx"
        Me.Cropx.ReadOnly = True
        Me.Cropx.Width = 180
        '
        'Yield
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(1)
        Me.Yield.DefaultCellStyle = DataGridViewCellStyle18
        Me.Yield.HeaderText = "Yield (kg/ha)"
        Me.Yield.MinimumWidth = 6
        Me.Yield.Name = "Yield"
        Me.Yield.Width = 60
        '
        'N_rate
        '
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.N_rate.DefaultCellStyle = DataGridViewCellStyle19
        Me.N_rate.HeaderText = "N fertilizer      (kg N/ha) ?"
        Me.N_rate.MinimumWidth = 6
        Me.N_rate.Name = "N_rate"
        Me.N_rate.ToolTipText = "Suggested according to nutrient exports and crop type"
        Me.N_rate.Width = 60
        '
        'P_rate
        '
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.P_rate.DefaultCellStyle = DataGridViewCellStyle20
        Me.P_rate.HeaderText = "P fertilizer       (kg P/ha) ?"
        Me.P_rate.MinimumWidth = 6
        Me.P_rate.Name = "P_rate"
        Me.P_rate.ToolTipText = "Suggested according to nutrient exports and crop type"
        Me.P_rate.Width = 60
        '
        'K_rate
        '
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.K_rate.DefaultCellStyle = DataGridViewCellStyle21
        Me.K_rate.HeaderText = "K fertilizer        (kg K/ha) ?"
        Me.K_rate.MinimumWidth = 6
        Me.K_rate.Name = "K_rate"
        Me.K_rate.ToolTipText = "Suggested according to nutrient exports and crop type"
        Me.K_rate.Width = 60
        '
        'irrigation
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.Format = "N0"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.irrigation.DefaultCellStyle = DataGridViewCellStyle22
        Me.irrigation.HeaderText = "Applied water (m3/ha)"
        Me.irrigation.MinimumWidth = 6
        Me.irrigation.Name = "irrigation"
        Me.irrigation.Width = 60
        '
        'kg_pesti
        '
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kg_pesti.DefaultCellStyle = DataGridViewCellStyle23
        Me.kg_pesti.HeaderText = "Pesticide (kg/ha)"
        Me.kg_pesti.MinimumWidth = 6
        Me.kg_pesti.Name = "kg_pesti"
        Me.kg_pesti.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "Seed (kg/ha)"
        Me.Column4.MinimumWidth = 6
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "E seed (MJ/kg)"
        Me.Column3.MinimumWidth = 6
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Labor (h/ha)"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "E. labor (MJ/h)"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "Input transport (km t)"
        Me.Column5.MinimumWidth = 6
        Me.Column5.Name = "Column5"
        Me.Column5.ToolTipText = "Lime, manure, gypsum, seeds"
        Me.Column5.Width = 60
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(155, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(310, 24)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Energy balance of agriculture IV"
        '
        'MenuStrip4
        '
        Me.MenuStrip4.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem3})
        Me.MenuStrip4.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip4.Name = "MenuStrip4"
        Me.MenuStrip4.Size = New System.Drawing.Size(1102, 24)
        Me.MenuStrip4.TabIndex = 48
        Me.MenuStrip4.Text = "MenuStrip4"
        '
        'InfoToolStripMenuItem3
        '
        Me.InfoToolStripMenuItem3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.InfoToolStripMenuItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.InfoToolStripMenuItem3.Name = "InfoToolStripMenuItem3"
        Me.InfoToolStripMenuItem3.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem3.Text = "Info"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem14.Text = "1"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem15.Text = "2"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem16.Text = "3"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem17.Text = "4"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.PictureBox9)
        Me.TabPage5.Controls.Add(Me.result_dgv)
        Me.TabPage5.Controls.Add(Me.result3_dgv)
        Me.TabPage5.Controls.Add(Me.PictureBox10)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.MenuStrip5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1102, 643)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Results"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 47
        Me.PictureBox9.TabStop = False
        '
        'result_dgv
        '
        Me.result_dgv.AllowUserToDeleteRows = False
        Me.result_dgv.AllowUserToResizeColumns = False
        Me.result_dgv.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.result_dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.result_dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cropz, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.result_dgv.DefaultCellStyle = DataGridViewCellStyle24
        Me.result_dgv.Location = New System.Drawing.Point(110, 154)
        Me.result_dgv.Name = "result_dgv"
        Me.result_dgv.ReadOnly = True
        Me.result_dgv.RowHeadersVisible = False
        Me.result_dgv.RowHeadersWidth = 51
        Me.result_dgv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.result_dgv.Size = New System.Drawing.Size(783, 165)
        Me.result_dgv.TabIndex = 46
        '
        'Cropz
        '
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cropz.DefaultCellStyle = DataGridViewCellStyle25
        Me.Cropz.DividerWidth = 1
        Me.Cropz.HeaderText = "Crop"
        Me.Cropz.MinimumWidth = 6
        Me.Cropz.Name = "Cropz"
        Me.Cropz.ReadOnly = True
        Me.Cropz.Width = 180
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn13.HeaderText = "E. irrigation"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 60
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn24.HeaderText = "E. fertilizer mat."
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 60
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn25.HeaderText = "E. fertilizer app."
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn26.HeaderText = "E. seed"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn27.HeaderText = "E. sowing oper."
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 60
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn28.HeaderText = "E. tillage"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 60
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn29.HeaderText = "E. harvest"
        Me.DataGridViewTextBoxColumn29.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 60
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn30.HeaderText = "E. pesticide app."
        Me.DataGridViewTextBoxColumn30.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 60
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn31.HeaderText = "E. pesticide mat."
        Me.DataGridViewTextBoxColumn31.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 60
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn32.HeaderText = "E. drying"
        Me.DataGridViewTextBoxColumn32.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'result3_dgv
        '
        Me.result3_dgv.AllowUserToDeleteRows = False
        Me.result3_dgv.AllowUserToResizeColumns = False
        Me.result3_dgv.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.result3_dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.result3_dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cropy, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.result3_dgv.DefaultCellStyle = DataGridViewCellStyle36
        Me.result3_dgv.Location = New System.Drawing.Point(110, 339)
        Me.result3_dgv.Name = "result3_dgv"
        Me.result3_dgv.ReadOnly = True
        Me.result3_dgv.RowHeadersVisible = False
        Me.result3_dgv.RowHeadersWidth = 51
        Me.result3_dgv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.result3_dgv.Size = New System.Drawing.Size(783, 165)
        Me.result3_dgv.TabIndex = 45
        '
        'cropy
        '
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cropy.DefaultCellStyle = DataGridViewCellStyle37
        Me.cropy.DividerWidth = 1
        Me.cropy.HeaderText = "Crop"
        Me.cropy.MinimumWidth = 6
        Me.cropy.Name = "cropy"
        Me.cropy.ReadOnly = True
        Me.cropy.Width = 180
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn14.HeaderText = "E. transport"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn15.HeaderText = "E. labor"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn16.HeaderText = "E. transport labor"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 60
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn17.HeaderText = "Transport inputs"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn18.HeaderText = "Out yield"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 60
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn19.HeaderText = "Out residues"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 60
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn20.HeaderText = "Total input"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn21.HeaderText = "Total output"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 60
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn22.HeaderText = "Output/input"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn23.HeaderText = "Energy used (MJ/kg fresh)"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 60
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox10.ErrorImage = My.Resources.Resources.combi_logo
        Me.PictureBox10.Image = My.Resources.Resources.combi_logo
        Me.PictureBox10.InitialImage = My.Resources.Resources.combi_logo
        Me.PictureBox10.Location = New System.Drawing.Point(831, 27)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(220, 81)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 42
        Me.PictureBox10.TabStop = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(99, 577)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(131, 45)
        Me.Button17.TabIndex = 41
        Me.Button17.Text = "Show results file"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(928, 577)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(53, 45)
        Me.Button18.TabIndex = 40
        Me.Button18.Text = "↺"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(155, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(461, 24)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "Energy balance of agriculture V. Results (MJ/ha)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(998, 577)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(53, 45)
        Me.Button19.TabIndex = 37
        Me.Button19.Text = "⫸"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'MenuStrip5
        '
        Me.MenuStrip5.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem4})
        Me.MenuStrip5.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip5.Name = "MenuStrip5"
        Me.MenuStrip5.Size = New System.Drawing.Size(1102, 24)
        Me.MenuStrip5.TabIndex = 48
        Me.MenuStrip5.Text = "MenuStrip5"
        '
        'InfoToolStripMenuItem4
        '
        Me.InfoToolStripMenuItem4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.InfoToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.InfoToolStripMenuItem4.Name = "InfoToolStripMenuItem4"
        Me.InfoToolStripMenuItem4.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem4.Text = "Info"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem18.Text = "1"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem19.Text = "2"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem20.Text = "3"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem21.Text = "4"
        '
        'all_forms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1121, 669)
        Me.Controls.Add(Me.Panel1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "all_forms"
        Me.Text = "all_forms"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Eff_pump_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Crop_info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pump_depth_nad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tillage_info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transport_input_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transport_input_distance_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transport_input_amount_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.distance_train_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.distance_sea_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.distance_labor_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.additional_labor_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.distance_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dry_pc_nad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op_info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.materials_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip4.ResumeLayout(False)
        Me.MenuStrip4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.result_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.result3_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip5.ResumeLayout(False)
        Me.MenuStrip5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Fertilizer0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_fertilizer0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fertilizer1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_fertilizer1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fertilizer2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_fertilizer2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fertilizer3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_fertilizer3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e_p_b As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents fuel_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tractor_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents soil_type_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Eff_pump_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents motor_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents desal_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents irrig_cb As System.Windows.Forms.CheckBox
    Friend WithEvents Crop_info As System.Windows.Forms.DataGridView
    Friend WithEvents Crop_in_rot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrep_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yield_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GE_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prot_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fat_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ash_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fres_ci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents seed_dgv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_burn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents irrig_type_num As System.Windows.Forms.CheckedListBox
    Friend WithEvents depth_nad As System.Windows.Forms.Label
    Friend WithEvents pump_depth_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sowing_clb As System.Windows.Forms.CheckedListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents tillage_info As System.Windows.Forms.DataGridView
    Friend WithEvents name_tool_c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_op As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents depth_dgv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Spacing_dgv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents transport_input_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents transport_input_distance_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents transport_input_amount_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents distance_train_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents distance_sea_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents distance_labor_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents additional_labor_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents distance_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dry_pc_nad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents op_info As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents width_oi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents MenuStrip3 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents materials_dgv As System.Windows.Forms.DataGridView
    Friend WithEvents Cropx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yield As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents irrigation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kg_pesti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip4 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents result_dgv As System.Windows.Forms.DataGridView
    Friend WithEvents Cropz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents result3_dgv As System.Windows.Forms.DataGridView
    Friend WithEvents cropy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip5 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
