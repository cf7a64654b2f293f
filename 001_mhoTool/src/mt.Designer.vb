Partial Class mt
    Inherits System.Windows.Forms.Form

    '可以使用 Windows Form 设计器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mt))
        Me.SBS1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MhotDataSet = New mhoTool.mhotDataSet()
        Me.SBS3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ES1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ES2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ES3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ES4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ES5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_jc = New System.Windows.Forms.RadioButton()
        Me.RB_yc = New System.Windows.Forms.RadioButton()
        Me.CB_S4 = New System.Windows.Forms.ComboBox()
        Me.SBS4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_S3 = New System.Windows.Forms.ComboBox()
        Me.CB_S2 = New System.Windows.Forms.ComboBox()
        Me.SBS2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_S1 = New System.Windows.Forms.ComboBox()
        Me.CB_skill1 = New System.Windows.Forms.CheckBox()
        Me.RB_bj = New System.Windows.Forms.RadioButton()
        Me.CB_skill2 = New System.Windows.Forms.CheckBox()
        Me.T_s4 = New System.Windows.Forms.TextBox()
        Me.RB_jj = New System.Windows.Forms.RadioButton()
        Me.T_s3 = New System.Windows.Forms.TextBox()
        Me.CB_skill4 = New System.Windows.Forms.CheckBox()
        Me.CB_equipName = New System.Windows.Forms.CheckBox()
        Me.CB_skill3 = New System.Windows.Forms.CheckBox()
        Me.T_equipName = New System.Windows.Forms.TextBox()
        Me.T_s2 = New System.Windows.Forms.TextBox()
        Me.T_s1 = New System.Windows.Forms.TextBox()
        Me.CB_hole3 = New System.Windows.Forms.CheckBox()
        Me.BBS1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_sCap = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ETA1 = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.ETA2 = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.ETA3 = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.ETA5 = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.ETA4 = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NUD_S2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_S1 = New System.Windows.Forms.NumericUpDown()
        Me.B_S2 = New System.Windows.Forms.Button()
        Me.B_S1 = New System.Windows.Forms.Button()
        Me.BBS0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.STA1 = New mhoTool.mhotDataSetTableAdapters.skillTableAdapter()
        Me.STA3 = New mhoTool.mhotDataSetTableAdapters.skillTableAdapter()
        Me.BTA = New mhoTool.mhotDataSetTableAdapters.ballTableAdapter()
        Me.BTA1 = New mhoTool.mhotDataSetTableAdapters.ballTableAdapter()
        Me.B_b1 = New System.Windows.Forms.Button()
        Me.B_b2 = New System.Windows.Forms.Button()
        Me.B_b3 = New System.Windows.Forms.Button()
        Me.B_b4 = New System.Windows.Forms.Button()
        Me.B_b5 = New System.Windows.Forms.Button()
        Me.GB_equip = New System.Windows.Forms.GroupBox()
        Me.DGV_equip = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LB_weapon = New System.Windows.Forms.ListBox()
        Me.BS_Weapon = New System.Windows.Forms.BindingSource(Me.components)
        Me.NUD_b5 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_b4 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_b3 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_b2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_b1 = New System.Windows.Forms.NumericUpDown()
        Me.CBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.CTA = New mhoTool.mhotDataSetTableAdapters.sCapTableAdapter()
        Me.CBS2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GP1 = New System.Windows.Forms.GroupBox()
        Me.T_weapon = New System.Windows.Forms.TextBox()
        Me.T_cap = New System.Windows.Forms.TextBox()
        Me.T_user = New System.Windows.Forms.TextBox()
        Me.T_name = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GB_ball = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.NUD_b6 = New System.Windows.Forms.NumericUpDown()
        Me.B_b6 = New System.Windows.Forms.Button()
        Me.B_b7 = New System.Windows.Forms.Button()
        Me.NUD_b7 = New System.Windows.Forms.NumericUpDown()
        Me.SBS5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.L_cl3 = New System.Windows.Forms.Label()
        Me.L_cl2 = New System.Windows.Forms.Label()
        Me.L_cl1 = New System.Windows.Forms.LinkLabel()
        Me.CB_ball = New System.Windows.Forms.ComboBox()
        Me.L_ballData = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_ball = New System.Windows.Forms.TextBox()
        Me.L_cl = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CB_stone = New System.Windows.Forms.ComboBox()
        Me.L_stoneMAX = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_stone = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DGV_E5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_E4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_E3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_E2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_E1 = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hole = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.L_title = New System.Windows.Forms.Label()
        Me.SBS0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建配方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读取ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.怪物掉落ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.武器查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.素材查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.护石上限查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.怪物肉质查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自动装配器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关联配方文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.窗口始终在最前面ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用说明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新履历ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ES0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DGV_cl = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.BS_M = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaterialTableAdapter = New mhoTool.mhotDataSetTableAdapters.materialTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.webClient = New System.Net.WebClient()
        Me.WeaponTableAdapter = New mhoTool.mhotDataSetTableAdapters.weaponTableAdapter()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.窗口始终在最前面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.SBS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SBS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_sCap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NUD_S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBS0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_equip.SuspendLayout()
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Weapon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GP1.SuspendLayout()
        Me.GB_ball.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.NUD_b6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBS5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DGV_E5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_E4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_E3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_E1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.SBS0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ES0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGV_cl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.BS_M, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SBS1
        '
        Me.SBS1.DataMember = "skill"
        Me.SBS1.DataSource = Me.MhotDataSet
        '
        'MhotDataSet
        '
        Me.MhotDataSet.DataSetName = "mhotDataSet"
        Me.MhotDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SBS3
        '
        Me.SBS3.DataMember = "skill"
        Me.SBS3.DataSource = Me.MhotDataSet
        '
        'ES1
        '
        Me.ES1.DataMember = "equip"
        Me.ES1.DataSource = Me.MhotDataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "头"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "胸"
        '
        'ES2
        '
        Me.ES2.DataMember = "equip"
        Me.ES2.DataSource = Me.MhotDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 268)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "腕"
        '
        'ES3
        '
        Me.ES3.DataMember = "equip"
        Me.ES3.DataSource = Me.MhotDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 391)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "腰"
        '
        'ES4
        '
        Me.ES4.DataMember = "equip"
        Me.ES4.DataSource = Me.MhotDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 513)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "腿"
        '
        'ES5
        '
        Me.ES5.DataMember = "equip"
        Me.ES5.DataSource = Me.MhotDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(16, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "职业"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.RB_jc)
        Me.GroupBox2.Controls.Add(Me.RB_yc)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 45)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "职业设置"
        '
        'RB_jc
        '
        Me.RB_jc.AutoSize = True
        Me.RB_jc.Location = New System.Drawing.Point(142, 21)
        Me.RB_jc.Name = "RB_jc"
        Me.RB_jc.Size = New System.Drawing.Size(47, 16)
        Me.RB_jc.TabIndex = 23
        Me.RB_jc.Text = "近程"
        Me.RB_jc.UseVisualStyleBackColor = True
        '
        'RB_yc
        '
        Me.RB_yc.AutoSize = True
        Me.RB_yc.Checked = True
        Me.RB_yc.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RB_yc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_yc.Location = New System.Drawing.Point(94, 21)
        Me.RB_yc.Name = "RB_yc"
        Me.RB_yc.Size = New System.Drawing.Size(47, 16)
        Me.RB_yc.TabIndex = 22
        Me.RB_yc.TabStop = True
        Me.RB_yc.Text = "远程"
        Me.RB_yc.UseVisualStyleBackColor = True
        '
        'CB_S4
        '
        Me.CB_S4.DataSource = Me.SBS4
        Me.CB_S4.DisplayMember = "name"
        Me.CB_S4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_S4.FormattingEnabled = True
        Me.CB_S4.Location = New System.Drawing.Point(142, 126)
        Me.CB_S4.Name = "CB_S4"
        Me.CB_S4.Size = New System.Drawing.Size(61, 20)
        Me.CB_S4.TabIndex = 24
        Me.CB_S4.Tag = "4"
        Me.CB_S4.ValueMember = "id"
        '
        'SBS4
        '
        Me.SBS4.DataMember = "skill"
        Me.SBS4.DataSource = Me.MhotDataSet
        '
        'CB_S3
        '
        Me.CB_S3.DataSource = Me.SBS3
        Me.CB_S3.DisplayMember = "name"
        Me.CB_S3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_S3.FormattingEnabled = True
        Me.CB_S3.Location = New System.Drawing.Point(142, 102)
        Me.CB_S3.Name = "CB_S3"
        Me.CB_S3.Size = New System.Drawing.Size(61, 20)
        Me.CB_S3.TabIndex = 24
        Me.CB_S3.Tag = "3"
        Me.CB_S3.ValueMember = "id"
        '
        'CB_S2
        '
        Me.CB_S2.DataSource = Me.SBS2
        Me.CB_S2.DisplayMember = "name"
        Me.CB_S2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_S2.FormattingEnabled = True
        Me.CB_S2.Location = New System.Drawing.Point(142, 77)
        Me.CB_S2.Name = "CB_S2"
        Me.CB_S2.Size = New System.Drawing.Size(61, 20)
        Me.CB_S2.TabIndex = 24
        Me.CB_S2.Tag = "2"
        Me.CB_S2.ValueMember = "id"
        '
        'SBS2
        '
        Me.SBS2.DataMember = "skill"
        Me.SBS2.DataSource = Me.MhotDataSet
        '
        'CB_S1
        '
        Me.CB_S1.DataSource = Me.SBS1
        Me.CB_S1.DisplayMember = "name"
        Me.CB_S1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_S1.FormattingEnabled = True
        Me.CB_S1.Location = New System.Drawing.Point(142, 52)
        Me.CB_S1.Name = "CB_S1"
        Me.CB_S1.Size = New System.Drawing.Size(61, 20)
        Me.CB_S1.TabIndex = 24
        Me.CB_S1.Tag = "1"
        Me.CB_S1.ValueMember = "id"
        '
        'CB_skill1
        '
        Me.CB_skill1.AutoSize = True
        Me.CB_skill1.Checked = True
        Me.CB_skill1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_skill1.Location = New System.Drawing.Point(8, 56)
        Me.CB_skill1.Name = "CB_skill1"
        Me.CB_skill1.Size = New System.Drawing.Size(90, 16)
        Me.CB_skill1.TabIndex = 2
        Me.CB_skill1.Tag = "1"
        Me.CB_skill1.Text = "技能1(简拼)"
        Me.CB_skill1.UseVisualStyleBackColor = True
        '
        'RB_bj
        '
        Me.RB_bj.AutoSize = True
        Me.RB_bj.Checked = True
        Me.RB_bj.Location = New System.Drawing.Point(142, 24)
        Me.RB_bj.Name = "RB_bj"
        Me.RB_bj.Size = New System.Drawing.Size(47, 16)
        Me.RB_bj.TabIndex = 23
        Me.RB_bj.TabStop = True
        Me.RB_bj.Text = "并集"
        Me.RB_bj.UseVisualStyleBackColor = True
        '
        'CB_skill2
        '
        Me.CB_skill2.AutoSize = True
        Me.CB_skill2.Location = New System.Drawing.Point(8, 81)
        Me.CB_skill2.Name = "CB_skill2"
        Me.CB_skill2.Size = New System.Drawing.Size(90, 16)
        Me.CB_skill2.TabIndex = 2
        Me.CB_skill2.Tag = "2"
        Me.CB_skill2.Text = "技能2(简拼)"
        Me.CB_skill2.UseVisualStyleBackColor = True
        '
        'T_s4
        '
        Me.T_s4.Location = New System.Drawing.Point(104, 126)
        Me.T_s4.Name = "T_s4"
        Me.T_s4.Size = New System.Drawing.Size(32, 21)
        Me.T_s4.TabIndex = 20
        '
        'RB_jj
        '
        Me.RB_jj.AutoSize = True
        Me.RB_jj.Location = New System.Drawing.Point(94, 24)
        Me.RB_jj.Name = "RB_jj"
        Me.RB_jj.Size = New System.Drawing.Size(47, 16)
        Me.RB_jj.TabIndex = 22
        Me.RB_jj.Text = "交集"
        Me.RB_jj.UseVisualStyleBackColor = True
        '
        'T_s3
        '
        Me.T_s3.Location = New System.Drawing.Point(104, 102)
        Me.T_s3.Name = "T_s3"
        Me.T_s3.Size = New System.Drawing.Size(32, 21)
        Me.T_s3.TabIndex = 20
        '
        'CB_skill4
        '
        Me.CB_skill4.AutoSize = True
        Me.CB_skill4.Location = New System.Drawing.Point(8, 130)
        Me.CB_skill4.Name = "CB_skill4"
        Me.CB_skill4.Size = New System.Drawing.Size(90, 16)
        Me.CB_skill4.TabIndex = 2
        Me.CB_skill4.Tag = "4"
        Me.CB_skill4.Text = "技能4(简拼)"
        Me.CB_skill4.UseVisualStyleBackColor = True
        '
        'CB_equipName
        '
        Me.CB_equipName.AutoSize = True
        Me.CB_equipName.Location = New System.Drawing.Point(8, 22)
        Me.CB_equipName.Name = "CB_equipName"
        Me.CB_equipName.Size = New System.Drawing.Size(132, 16)
        Me.CB_equipName.TabIndex = 21
        Me.CB_equipName.Text = "怪物名称搜索(简拼)"
        Me.CB_equipName.UseVisualStyleBackColor = True
        '
        'CB_skill3
        '
        Me.CB_skill3.AutoSize = True
        Me.CB_skill3.Location = New System.Drawing.Point(8, 106)
        Me.CB_skill3.Name = "CB_skill3"
        Me.CB_skill3.Size = New System.Drawing.Size(90, 16)
        Me.CB_skill3.TabIndex = 2
        Me.CB_skill3.Tag = "3"
        Me.CB_skill3.Text = "技能3(简拼)"
        Me.CB_skill3.UseVisualStyleBackColor = True
        '
        'T_equipName
        '
        Me.T_equipName.Location = New System.Drawing.Point(138, 20)
        Me.T_equipName.Name = "T_equipName"
        Me.T_equipName.Size = New System.Drawing.Size(65, 21)
        Me.T_equipName.TabIndex = 20
        '
        'T_s2
        '
        Me.T_s2.Location = New System.Drawing.Point(104, 77)
        Me.T_s2.Name = "T_s2"
        Me.T_s2.Size = New System.Drawing.Size(32, 21)
        Me.T_s2.TabIndex = 20
        '
        'T_s1
        '
        Me.T_s1.Location = New System.Drawing.Point(104, 52)
        Me.T_s1.Name = "T_s1"
        Me.T_s1.Size = New System.Drawing.Size(32, 21)
        Me.T_s1.TabIndex = 20
        '
        'CB_hole3
        '
        Me.CB_hole3.AutoSize = True
        Me.CB_hole3.Location = New System.Drawing.Point(8, 47)
        Me.CB_hole3.Name = "CB_hole3"
        Me.CB_hole3.Size = New System.Drawing.Size(102, 16)
        Me.CB_hole3.TabIndex = 2
        Me.CB_hole3.Text = "仅列出3孔防具"
        Me.CB_hole3.UseVisualStyleBackColor = True
        '
        'BBS1
        '
        Me.BBS1.DataMember = "ball"
        Me.BBS1.DataSource = Me.MhotDataSet
        Me.BBS1.Filter = "e=1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(470, 422)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(118, 38)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "Q群1   100001" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Q群2   100000002"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DGV1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 262)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(445, 198)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "装配结果"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.ColumnHeadersHeight = 20
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column10})
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Location = New System.Drawing.Point(8, 20)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowTemplate.Height = 23
        Me.DGV1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV1.Size = New System.Drawing.Size(428, 168)
        Me.DGV1.TabIndex = 0
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column9.FillWeight = 12.0!
        Me.Column9.HeaderText = "技能"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 7.0!
        Me.Column1.HeaderText = "头"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 7.0!
        Me.Column2.HeaderText = "胸"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 7.0!
        Me.Column3.HeaderText = "腕"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.FillWeight = 7.0!
        Me.Column4.HeaderText = "腰"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column5.FillWeight = 7.0!
        Me.Column5.HeaderText = "腿"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column6.FillWeight = 7.0!
        Me.Column6.HeaderText = "珠"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column7.FillWeight = 7.0!
        Me.Column7.HeaderText = "护"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column8.FillWeight = 7.0!
        Me.Column8.HeaderText = "总"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column10.FillWeight = 32.0!
        Me.Column10.HeaderText = "发动"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGV_sCap
        '
        Me.DGV_sCap.AllowUserToAddRows = False
        Me.DGV_sCap.AllowUserToDeleteRows = False
        Me.DGV_sCap.AllowUserToResizeRows = False
        Me.DGV_sCap.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_sCap.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_sCap.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn9, Me.Column11, Me.DataGridViewTextBoxColumn10})
        Me.DGV_sCap.Location = New System.Drawing.Point(6, 10)
        Me.DGV_sCap.MultiSelect = False
        Me.DGV_sCap.Name = "DGV_sCap"
        Me.DGV_sCap.RowHeadersVisible = False
        Me.DGV_sCap.RowTemplate.Height = 23
        Me.DGV_sCap.Size = New System.Drawing.Size(573, 136)
        Me.DGV_sCap.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.HeaderText = "技能"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.HeaderText = "点"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 23
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column11.HeaderText = "发动"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 35
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.HeaderText = "说明"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 35
        '
        'ETA1
        '
        Me.ETA1.ClearBeforeFill = True
        '
        'ETA2
        '
        Me.ETA2.ClearBeforeFill = True
        '
        'ETA3
        '
        Me.ETA3.ClearBeforeFill = True
        '
        'ETA5
        '
        Me.ETA5.ClearBeforeFill = True
        '
        'ETA4
        '
        Me.ETA4.ClearBeforeFill = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NUD_S2)
        Me.GroupBox5.Controls.Add(Me.NUD_S1)
        Me.GroupBox5.Controls.Add(Me.B_S2)
        Me.GroupBox5.Controls.Add(Me.B_S1)
        Me.GroupBox5.Location = New System.Drawing.Point(463, 325)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 74)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "护石"
        '
        'NUD_S2
        '
        Me.NUD_S2.Location = New System.Drawing.Point(75, 47)
        Me.NUD_S2.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_S2.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.NUD_S2.Name = "NUD_S2"
        Me.NUD_S2.Size = New System.Drawing.Size(34, 21)
        Me.NUD_S2.TabIndex = 4
        Me.NUD_S2.Tag = "2"
        Me.NUD_S2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_S1
        '
        Me.NUD_S1.Location = New System.Drawing.Point(75, 20)
        Me.NUD_S1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_S1.Name = "NUD_S1"
        Me.NUD_S1.Size = New System.Drawing.Size(34, 21)
        Me.NUD_S1.TabIndex = 4
        Me.NUD_S1.Tag = "1"
        Me.NUD_S1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'B_S2
        '
        Me.B_S2.BackColor = System.Drawing.Color.White
        Me.B_S2.Location = New System.Drawing.Point(9, 47)
        Me.B_S2.Name = "B_S2"
        Me.B_S2.Size = New System.Drawing.Size(60, 23)
        Me.B_S2.TabIndex = 3
        Me.B_S2.Tag = "2"
        Me.B_S2.UseVisualStyleBackColor = False
        '
        'B_S1
        '
        Me.B_S1.BackColor = System.Drawing.Color.White
        Me.B_S1.Location = New System.Drawing.Point(9, 20)
        Me.B_S1.Name = "B_S1"
        Me.B_S1.Size = New System.Drawing.Size(60, 23)
        Me.B_S1.TabIndex = 3
        Me.B_S1.Tag = "1"
        Me.B_S1.UseVisualStyleBackColor = False
        '
        'BBS0
        '
        Me.BBS0.DataMember = "ball"
        Me.BBS0.DataSource = Me.MhotDataSet
        Me.BBS0.Filter = ""
        Me.BBS0.Sort = ""
        '
        'STA1
        '
        Me.STA1.ClearBeforeFill = True
        '
        'STA3
        '
        Me.STA3.ClearBeforeFill = True
        '
        'BTA
        '
        Me.BTA.ClearBeforeFill = True
        '
        'BTA1
        '
        Me.BTA1.ClearBeforeFill = True
        '
        'B_b1
        '
        Me.B_b1.BackColor = System.Drawing.Color.White
        Me.B_b1.Location = New System.Drawing.Point(1, 1)
        Me.B_b1.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b1.Name = "B_b1"
        Me.B_b1.Size = New System.Drawing.Size(60, 23)
        Me.B_b1.TabIndex = 3
        Me.B_b1.Tag = "1"
        Me.B_b1.UseVisualStyleBackColor = False
        '
        'B_b2
        '
        Me.B_b2.BackColor = System.Drawing.Color.White
        Me.B_b2.Location = New System.Drawing.Point(1, 29)
        Me.B_b2.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b2.Name = "B_b2"
        Me.B_b2.Size = New System.Drawing.Size(60, 23)
        Me.B_b2.TabIndex = 3
        Me.B_b2.Tag = "2"
        Me.B_b2.UseVisualStyleBackColor = False
        '
        'B_b3
        '
        Me.B_b3.BackColor = System.Drawing.Color.White
        Me.B_b3.Location = New System.Drawing.Point(1, 57)
        Me.B_b3.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b3.Name = "B_b3"
        Me.B_b3.Size = New System.Drawing.Size(60, 23)
        Me.B_b3.TabIndex = 3
        Me.B_b3.Tag = "3"
        Me.B_b3.UseVisualStyleBackColor = False
        '
        'B_b4
        '
        Me.B_b4.BackColor = System.Drawing.Color.White
        Me.B_b4.Location = New System.Drawing.Point(1, 85)
        Me.B_b4.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b4.Name = "B_b4"
        Me.B_b4.Size = New System.Drawing.Size(60, 23)
        Me.B_b4.TabIndex = 3
        Me.B_b4.Tag = "4"
        Me.B_b4.UseVisualStyleBackColor = False
        '
        'B_b5
        '
        Me.B_b5.BackColor = System.Drawing.Color.White
        Me.B_b5.Location = New System.Drawing.Point(1, 113)
        Me.B_b5.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b5.Name = "B_b5"
        Me.B_b5.Size = New System.Drawing.Size(60, 23)
        Me.B_b5.TabIndex = 3
        Me.B_b5.Tag = "5"
        Me.B_b5.UseVisualStyleBackColor = False
        '
        'GB_equip
        '
        Me.GB_equip.Controls.Add(Me.DGV_equip)
        Me.GB_equip.Location = New System.Drawing.Point(6, 105)
        Me.GB_equip.Name = "GB_equip"
        Me.GB_equip.Size = New System.Drawing.Size(445, 151)
        Me.GB_equip.TabIndex = 6
        Me.GB_equip.TabStop = False
        Me.GB_equip.Text = "防具"
        '
        'DGV_equip
        '
        Me.DGV_equip.AllowUserToAddRows = False
        Me.DGV_equip.AllowUserToDeleteRows = False
        Me.DGV_equip.AllowUserToResizeColumns = False
        Me.DGV_equip.AllowUserToResizeRows = False
        Me.DGV_equip.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_equip.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_equip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_equip.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_equip.ColumnHeadersHeight = 20
        Me.DGV_equip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_equip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        Me.DGV_equip.EnableHeadersVisualStyles = False
        Me.DGV_equip.Location = New System.Drawing.Point(8, 20)
        Me.DGV_equip.MultiSelect = False
        Me.DGV_equip.Name = "DGV_equip"
        Me.DGV_equip.ReadOnly = True
        Me.DGV_equip.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_equip.RowHeadersVisible = False
        Me.DGV_equip.RowHeadersWidth = 40
        Me.DGV_equip.RowTemplate.Height = 23
        Me.DGV_equip.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_equip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_equip.Size = New System.Drawing.Size(428, 122)
        Me.DGV_equip.TabIndex = 14
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.FillWeight = 9.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "部"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 19.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.FillWeight = 12.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "属性1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.FillWeight = 12.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "属性2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column12.FillWeight = 12.0!
        Me.Column12.HeaderText = "属性3"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column13.FillWeight = 12.0!
        Me.Column13.HeaderText = "属性4"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column14.FillWeight = 12.0!
        Me.Column14.HeaderText = "属性5"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column15
        '
        Me.Column15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column15.FillWeight = 6.0!
        Me.Column15.HeaderText = "孔"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column16
        '
        Me.Column16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column16.FillWeight = 7.0!
        Me.Column16.HeaderText = "值"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LB_weapon
        '
        Me.LB_weapon.DataSource = Me.BS_Weapon
        Me.LB_weapon.DisplayMember = "name"
        Me.LB_weapon.FormattingEnabled = True
        Me.LB_weapon.ItemHeight = 12
        Me.LB_weapon.Location = New System.Drawing.Point(496, 126)
        Me.LB_weapon.Name = "LB_weapon"
        Me.LB_weapon.Size = New System.Drawing.Size(152, 256)
        Me.LB_weapon.TabIndex = 4
        Me.LB_weapon.ValueMember = "ID"
        Me.LB_weapon.Visible = False
        '
        'BS_Weapon
        '
        Me.BS_Weapon.DataMember = "weapon"
        Me.BS_Weapon.DataSource = Me.MhotDataSet
        '
        'NUD_b5
        '
        Me.NUD_b5.Location = New System.Drawing.Point(70, 113)
        Me.NUD_b5.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b5.Name = "NUD_b5"
        Me.NUD_b5.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b5.TabIndex = 5
        Me.NUD_b5.Tag = "5"
        Me.NUD_b5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b4
        '
        Me.NUD_b4.Location = New System.Drawing.Point(70, 85)
        Me.NUD_b4.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b4.Name = "NUD_b4"
        Me.NUD_b4.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b4.TabIndex = 5
        Me.NUD_b4.Tag = "4"
        Me.NUD_b4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b3
        '
        Me.NUD_b3.Location = New System.Drawing.Point(70, 57)
        Me.NUD_b3.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b3.Name = "NUD_b3"
        Me.NUD_b3.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b3.TabIndex = 5
        Me.NUD_b3.Tag = "3"
        Me.NUD_b3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b2
        '
        Me.NUD_b2.Location = New System.Drawing.Point(70, 29)
        Me.NUD_b2.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b2.Name = "NUD_b2"
        Me.NUD_b2.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b2.TabIndex = 5
        Me.NUD_b2.Tag = "2"
        Me.NUD_b2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b1
        '
        Me.NUD_b1.Location = New System.Drawing.Point(70, 1)
        Me.NUD_b1.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b1.Name = "NUD_b1"
        Me.NUD_b1.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b1.TabIndex = 5
        Me.NUD_b1.Tag = "1"
        Me.NUD_b1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBS
        '
        Me.CBS.AllowNew = False
        Me.CBS.DataMember = "sCap"
        Me.CBS.DataSource = Me.MhotDataSet
        Me.CBS.Filter = ""
        Me.CBS.Sort = ""
        '
        'CTA
        '
        Me.CTA.ClearBeforeFill = True
        '
        'CBS2
        '
        Me.CBS2.AllowNew = False
        Me.CBS2.DataMember = "sCap"
        Me.CBS2.DataSource = Me.MhotDataSet
        Me.CBS2.Filter = ""
        Me.CBS2.Sort = ""
        '
        'GP1
        '
        Me.GP1.Controls.Add(Me.T_weapon)
        Me.GP1.Controls.Add(Me.T_cap)
        Me.GP1.Controls.Add(Me.T_user)
        Me.GP1.Controls.Add(Me.T_name)
        Me.GP1.Controls.Add(Me.Label23)
        Me.GP1.Controls.Add(Me.Label17)
        Me.GP1.Controls.Add(Me.Label16)
        Me.GP1.Controls.Add(Me.Label13)
        Me.GP1.Location = New System.Drawing.Point(6, 9)
        Me.GP1.Name = "GP1"
        Me.GP1.Size = New System.Drawing.Size(579, 91)
        Me.GP1.TabIndex = 12
        Me.GP1.TabStop = False
        Me.GP1.Text = "信息"
        '
        'T_weapon
        '
        Me.T_weapon.Location = New System.Drawing.Point(63, 66)
        Me.T_weapon.Name = "T_weapon"
        Me.T_weapon.Size = New System.Drawing.Size(152, 21)
        Me.T_weapon.TabIndex = 3
        '
        'T_cap
        '
        Me.T_cap.Location = New System.Drawing.Point(270, 15)
        Me.T_cap.Multiline = True
        Me.T_cap.Name = "T_cap"
        Me.T_cap.Size = New System.Drawing.Size(298, 71)
        Me.T_cap.TabIndex = 2
        '
        'T_user
        '
        Me.T_user.Location = New System.Drawing.Point(63, 42)
        Me.T_user.Name = "T_user"
        Me.T_user.Size = New System.Drawing.Size(152, 21)
        Me.T_user.TabIndex = 2
        '
        'T_name
        '
        Me.T_name.Location = New System.Drawing.Point(63, 15)
        Me.T_name.Name = "T_name"
        Me.T_name.Size = New System.Drawing.Size(152, 21)
        Me.T_name.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(237, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "说明"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "装配者"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "配方名"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(28, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "武器"
        '
        'GB_ball
        '
        Me.GB_ball.Controls.Add(Me.TableLayoutPanel1)
        Me.GB_ball.Location = New System.Drawing.Point(464, 105)
        Me.GB_ball.Name = "GB_ball"
        Me.GB_ball.Size = New System.Drawing.Size(119, 214)
        Me.GB_ball.TabIndex = 13
        Me.GB_ball.TabStop = False
        Me.GB_ball.Text = "技能珠"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.72727!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.27273!))
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.B_b7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.NUD_b7, 1, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(111, 193)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'NUD_b6
        '
        Me.NUD_b6.Location = New System.Drawing.Point(70, 141)
        Me.NUD_b6.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b6.Name = "NUD_b6"
        Me.NUD_b6.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b6.TabIndex = 5
        Me.NUD_b6.Tag = "6"
        Me.NUD_b6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'B_b6
        '
        Me.B_b6.BackColor = System.Drawing.Color.White
        Me.B_b6.Location = New System.Drawing.Point(1, 141)
        Me.B_b6.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b6.Name = "B_b6"
        Me.B_b6.Size = New System.Drawing.Size(60, 23)
        Me.B_b6.TabIndex = 3
        Me.B_b6.Tag = "6"
        Me.B_b6.UseVisualStyleBackColor = False
        '
        'B_b7
        '
        Me.B_b7.BackColor = System.Drawing.Color.White
        Me.B_b7.Location = New System.Drawing.Point(1, 169)
        Me.B_b7.Margin = New System.Windows.Forms.Padding(1)
        Me.B_b7.Name = "B_b7"
        Me.B_b7.Size = New System.Drawing.Size(60, 23)
        Me.B_b7.TabIndex = 3
        Me.B_b7.Tag = "7"
        Me.B_b7.UseVisualStyleBackColor = False
        '
        'NUD_b7
        '
        Me.NUD_b7.Location = New System.Drawing.Point(70, 169)
        Me.NUD_b7.Margin = New System.Windows.Forms.Padding(1)
        Me.NUD_b7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b7.Name = "NUD_b7"
        Me.NUD_b7.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b7.TabIndex = 5
        Me.NUD_b7.Tag = "7"
        Me.NUD_b7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SBS5
        '
        Me.SBS5.DataMember = "skill"
        Me.SBS5.DataSource = Me.MhotDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_cl3)
        Me.GroupBox1.Controls.Add(Me.L_cl2)
        Me.GroupBox1.Controls.Add(Me.L_cl1)
        Me.GroupBox1.Controls.Add(Me.CB_ball)
        Me.GroupBox1.Controls.Add(Me.L_ballData)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.T_ball)
        Me.GroupBox1.Controls.Add(Me.L_cl)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 315)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 144)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "技能珠选择"
        '
        'L_cl3
        '
        Me.L_cl3.AutoSize = True
        Me.L_cl3.Location = New System.Drawing.Point(49, 120)
        Me.L_cl3.Name = "L_cl3"
        Me.L_cl3.Size = New System.Drawing.Size(47, 12)
        Me.L_cl3.TabIndex = 26
        Me.L_cl3.Text = "Label10"
        '
        'L_cl2
        '
        Me.L_cl2.AutoSize = True
        Me.L_cl2.Location = New System.Drawing.Point(49, 102)
        Me.L_cl2.Name = "L_cl2"
        Me.L_cl2.Size = New System.Drawing.Size(47, 12)
        Me.L_cl2.TabIndex = 26
        Me.L_cl2.Text = "Label10"
        '
        'L_cl1
        '
        Me.L_cl1.AutoSize = True
        Me.L_cl1.LinkColor = System.Drawing.Color.Navy
        Me.L_cl1.Location = New System.Drawing.Point(49, 80)
        Me.L_cl1.Name = "L_cl1"
        Me.L_cl1.Size = New System.Drawing.Size(65, 12)
        Me.L_cl1.TabIndex = 25
        Me.L_cl1.TabStop = True
        Me.L_cl1.Text = "LinkLabel1"
        '
        'CB_ball
        '
        Me.CB_ball.DataSource = Me.BBS1
        Me.CB_ball.DisplayMember = "name"
        Me.CB_ball.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_ball.FormattingEnabled = True
        Me.CB_ball.Location = New System.Drawing.Point(138, 21)
        Me.CB_ball.Name = "CB_ball"
        Me.CB_ball.Size = New System.Drawing.Size(65, 20)
        Me.CB_ball.TabIndex = 24
        Me.CB_ball.ValueMember = "id"
        '
        'L_ballData
        '
        Me.L_ballData.AutoSize = True
        Me.L_ballData.Location = New System.Drawing.Point(9, 55)
        Me.L_ballData.Name = "L_ballData"
        Me.L_ballData.Size = New System.Drawing.Size(41, 12)
        Me.L_ballData.TabIndex = 1
        Me.L_ballData.Text = "属性："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "搜索(简拼)"
        '
        'T_ball
        '
        Me.T_ball.Location = New System.Drawing.Point(90, 21)
        Me.T_ball.Name = "T_ball"
        Me.T_ball.Size = New System.Drawing.Size(42, 21)
        Me.T_ball.TabIndex = 17
        '
        'L_cl
        '
        Me.L_cl.Location = New System.Drawing.Point(9, 80)
        Me.L_cl.Name = "L_cl"
        Me.L_cl.Size = New System.Drawing.Size(41, 19)
        Me.L_cl.TabIndex = 1
        Me.L_cl.Text = "素材："
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CB_stone)
        Me.GroupBox6.Controls.Add(Me.L_stoneMAX)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.T_stone)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 465)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(214, 71)
        Me.GroupBox6.TabIndex = 15
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "护石选择"
        '
        'CB_stone
        '
        Me.CB_stone.DataSource = Me.SBS5
        Me.CB_stone.DisplayMember = "name"
        Me.CB_stone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_stone.FormattingEnabled = True
        Me.CB_stone.Location = New System.Drawing.Point(138, 21)
        Me.CB_stone.Name = "CB_stone"
        Me.CB_stone.Size = New System.Drawing.Size(65, 20)
        Me.CB_stone.TabIndex = 24
        Me.CB_stone.ValueMember = "id"
        '
        'L_stoneMAX
        '
        Me.L_stoneMAX.AutoSize = True
        Me.L_stoneMAX.Location = New System.Drawing.Point(140, 53)
        Me.L_stoneMAX.Name = "L_stoneMAX"
        Me.L_stoneMAX.Size = New System.Drawing.Size(29, 12)
        Me.L_stoneMAX.TabIndex = 1
        Me.L_stoneMAX.Text = "上限"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "搜索(简拼)"
        '
        'T_stone
        '
        Me.T_stone.Location = New System.Drawing.Point(90, 20)
        Me.T_stone.Name = "T_stone"
        Me.T_stone.Size = New System.Drawing.Size(42, 21)
        Me.T_stone.TabIndex = 13
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DGV_E5)
        Me.GroupBox7.Controls.Add(Me.DGV_E4)
        Me.GroupBox7.Controls.Add(Me.DGV_E3)
        Me.GroupBox7.Controls.Add(Me.DGV_E2)
        Me.GroupBox7.Controls.Add(Me.DGV_E1)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(229, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(183, 644)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "防具选择(单击选择)"
        '
        'DGV_E5
        '
        Me.DGV_E5.AllowUserToAddRows = False
        Me.DGV_E5.AllowUserToDeleteRows = False
        Me.DGV_E5.AllowUserToResizeColumns = False
        Me.DGV_E5.AllowUserToResizeRows = False
        Me.DGV_E5.AutoGenerateColumns = False
        Me.DGV_E5.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_E5.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_E5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_E5.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DGV_E5.ColumnHeadersHeight = 20
        Me.DGV_E5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_E5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.DGV_E5.DataSource = Me.ES5
        Me.DGV_E5.EnableHeadersVisualStyles = False
        Me.DGV_E5.Location = New System.Drawing.Point(36, 508)
        Me.DGV_E5.MultiSelect = False
        Me.DGV_E5.Name = "DGV_E5"
        Me.DGV_E5.ReadOnly = True
        Me.DGV_E5.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E5.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.DGV_E5.RowHeadersVisible = False
        Me.DGV_E5.RowHeadersWidth = 40
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        Me.DGV_E5.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DGV_E5.RowTemplate.Height = 23
        Me.DGV_E5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_E5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_E5.Size = New System.Drawing.Size(131, 123)
        Me.DGV_E5.TabIndex = 27
        Me.DGV_E5.Tag = "5"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn55.FillWeight = 62.0!
        Me.DataGridViewTextBoxColumn55.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn56.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn56.HeaderText = "值"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "s1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "s1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        Me.DataGridViewTextBoxColumn57.Width = 41
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "s2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "s2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        Me.DataGridViewTextBoxColumn58.Width = 41
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "s3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "s3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Visible = False
        Me.DataGridViewTextBoxColumn59.Width = 41
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "s4"
        Me.DataGridViewTextBoxColumn60.HeaderText = "s4"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Visible = False
        Me.DataGridViewTextBoxColumn60.Width = 41
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "s5"
        Me.DataGridViewTextBoxColumn61.HeaderText = "s5"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Visible = False
        Me.DataGridViewTextBoxColumn61.Width = 41
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "n1"
        Me.DataGridViewTextBoxColumn62.HeaderText = "n1"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Visible = False
        Me.DataGridViewTextBoxColumn62.Width = 41
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "n2"
        Me.DataGridViewTextBoxColumn63.HeaderText = "n2"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Visible = False
        Me.DataGridViewTextBoxColumn63.Width = 41
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "n3"
        Me.DataGridViewTextBoxColumn64.HeaderText = "n3"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Visible = False
        Me.DataGridViewTextBoxColumn64.Width = 41
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "n4"
        Me.DataGridViewTextBoxColumn65.HeaderText = "n4"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Visible = False
        Me.DataGridViewTextBoxColumn65.Width = 41
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "n5"
        Me.DataGridViewTextBoxColumn66.HeaderText = "n5"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Visible = False
        Me.DataGridViewTextBoxColumn66.Width = 41
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "hole"
        Me.DataGridViewTextBoxColumn67.HeaderText = "hole"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        Me.DataGridViewTextBoxColumn67.Width = 53
        '
        'DGV_E4
        '
        Me.DGV_E4.AllowUserToAddRows = False
        Me.DGV_E4.AllowUserToDeleteRows = False
        Me.DGV_E4.AllowUserToResizeColumns = False
        Me.DGV_E4.AllowUserToResizeRows = False
        Me.DGV_E4.AutoGenerateColumns = False
        Me.DGV_E4.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_E4.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_E4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_E4.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_E4.ColumnHeadersHeight = 20
        Me.DGV_E4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_E4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.DGV_E4.DataSource = Me.ES4
        Me.DGV_E4.EnableHeadersVisualStyles = False
        Me.DGV_E4.Location = New System.Drawing.Point(36, 386)
        Me.DGV_E4.MultiSelect = False
        Me.DGV_E4.Name = "DGV_E4"
        Me.DGV_E4.ReadOnly = True
        Me.DGV_E4.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E4.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_E4.RowHeadersVisible = False
        Me.DGV_E4.RowHeadersWidth = 40
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        Me.DGV_E4.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_E4.RowTemplate.Height = 23
        Me.DGV_E4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_E4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_E4.Size = New System.Drawing.Size(131, 123)
        Me.DGV_E4.TabIndex = 26
        Me.DGV_E4.Tag = "4"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn42.FillWeight = 62.0!
        Me.DataGridViewTextBoxColumn42.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn43.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn43.HeaderText = "值"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "s1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "s1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Visible = False
        Me.DataGridViewTextBoxColumn44.Width = 41
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "s2"
        Me.DataGridViewTextBoxColumn45.HeaderText = "s2"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        Me.DataGridViewTextBoxColumn45.Width = 41
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "s3"
        Me.DataGridViewTextBoxColumn46.HeaderText = "s3"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Visible = False
        Me.DataGridViewTextBoxColumn46.Width = 41
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "s4"
        Me.DataGridViewTextBoxColumn47.HeaderText = "s4"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Visible = False
        Me.DataGridViewTextBoxColumn47.Width = 41
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "s5"
        Me.DataGridViewTextBoxColumn48.HeaderText = "s5"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        Me.DataGridViewTextBoxColumn48.Width = 41
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "n1"
        Me.DataGridViewTextBoxColumn49.HeaderText = "n1"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        Me.DataGridViewTextBoxColumn49.Width = 41
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "n2"
        Me.DataGridViewTextBoxColumn50.HeaderText = "n2"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        Me.DataGridViewTextBoxColumn50.Width = 41
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "n3"
        Me.DataGridViewTextBoxColumn51.HeaderText = "n3"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Visible = False
        Me.DataGridViewTextBoxColumn51.Width = 41
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "n4"
        Me.DataGridViewTextBoxColumn52.HeaderText = "n4"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Visible = False
        Me.DataGridViewTextBoxColumn52.Width = 41
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "n5"
        Me.DataGridViewTextBoxColumn53.HeaderText = "n5"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        Me.DataGridViewTextBoxColumn53.Width = 41
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "hole"
        Me.DataGridViewTextBoxColumn54.HeaderText = "hole"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        Me.DataGridViewTextBoxColumn54.Width = 53
        '
        'DGV_E3
        '
        Me.DGV_E3.AllowUserToAddRows = False
        Me.DGV_E3.AllowUserToDeleteRows = False
        Me.DGV_E3.AllowUserToResizeColumns = False
        Me.DGV_E3.AllowUserToResizeRows = False
        Me.DGV_E3.AutoGenerateColumns = False
        Me.DGV_E3.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_E3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_E3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_E3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_E3.ColumnHeadersHeight = 20
        Me.DGV_E3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_E3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41})
        Me.DGV_E3.DataSource = Me.ES3
        Me.DGV_E3.EnableHeadersVisualStyles = False
        Me.DGV_E3.Location = New System.Drawing.Point(36, 264)
        Me.DGV_E3.MultiSelect = False
        Me.DGV_E3.Name = "DGV_E3"
        Me.DGV_E3.ReadOnly = True
        Me.DGV_E3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E3.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGV_E3.RowHeadersVisible = False
        Me.DGV_E3.RowHeadersWidth = 40
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        Me.DGV_E3.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_E3.RowTemplate.Height = 23
        Me.DGV_E3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_E3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_E3.Size = New System.Drawing.Size(131, 123)
        Me.DGV_E3.TabIndex = 25
        Me.DGV_E3.Tag = "3"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn29.FillWeight = 62.0!
        Me.DataGridViewTextBoxColumn29.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn30.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn30.HeaderText = "值"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "s1"
        Me.DataGridViewTextBoxColumn31.HeaderText = "s1"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        Me.DataGridViewTextBoxColumn31.Width = 41
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "s2"
        Me.DataGridViewTextBoxColumn32.HeaderText = "s2"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        Me.DataGridViewTextBoxColumn32.Width = 41
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "s3"
        Me.DataGridViewTextBoxColumn33.HeaderText = "s3"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        Me.DataGridViewTextBoxColumn33.Width = 41
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "s4"
        Me.DataGridViewTextBoxColumn34.HeaderText = "s4"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        Me.DataGridViewTextBoxColumn34.Width = 41
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "s5"
        Me.DataGridViewTextBoxColumn35.HeaderText = "s5"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 41
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "n1"
        Me.DataGridViewTextBoxColumn36.HeaderText = "n1"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 41
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "n2"
        Me.DataGridViewTextBoxColumn37.HeaderText = "n2"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        Me.DataGridViewTextBoxColumn37.Width = 41
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "n3"
        Me.DataGridViewTextBoxColumn38.HeaderText = "n3"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        Me.DataGridViewTextBoxColumn38.Width = 41
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "n4"
        Me.DataGridViewTextBoxColumn39.HeaderText = "n4"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        Me.DataGridViewTextBoxColumn39.Width = 41
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "n5"
        Me.DataGridViewTextBoxColumn40.HeaderText = "n5"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        Me.DataGridViewTextBoxColumn40.Width = 41
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "hole"
        Me.DataGridViewTextBoxColumn41.HeaderText = "hole"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        Me.DataGridViewTextBoxColumn41.Width = 53
        '
        'DGV_E2
        '
        Me.DGV_E2.AllowUserToAddRows = False
        Me.DGV_E2.AllowUserToDeleteRows = False
        Me.DGV_E2.AllowUserToResizeColumns = False
        Me.DGV_E2.AllowUserToResizeRows = False
        Me.DGV_E2.AutoGenerateColumns = False
        Me.DGV_E2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_E2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_E2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_E2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_E2.ColumnHeadersHeight = 20
        Me.DGV_E2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_E2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.DGV_E2.DataSource = Me.ES2
        Me.DGV_E2.EnableHeadersVisualStyles = False
        Me.DGV_E2.Location = New System.Drawing.Point(36, 142)
        Me.DGV_E2.MultiSelect = False
        Me.DGV_E2.Name = "DGV_E2"
        Me.DGV_E2.ReadOnly = True
        Me.DGV_E2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E2.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_E2.RowHeadersVisible = False
        Me.DGV_E2.RowHeadersWidth = 40
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        Me.DGV_E2.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_E2.RowTemplate.Height = 23
        Me.DGV_E2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_E2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_E2.Size = New System.Drawing.Size(131, 123)
        Me.DGV_E2.TabIndex = 24
        Me.DGV_E2.Tag = "2"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn7.FillWeight = 62.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "值"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "s1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "s1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 41
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "s2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "s2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 41
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "s3"
        Me.DataGridViewTextBoxColumn19.HeaderText = "s3"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 41
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "s4"
        Me.DataGridViewTextBoxColumn20.HeaderText = "s4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 41
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "s5"
        Me.DataGridViewTextBoxColumn22.HeaderText = "s5"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 41
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "n1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "n1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 41
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "n2"
        Me.DataGridViewTextBoxColumn24.HeaderText = "n2"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 41
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "n3"
        Me.DataGridViewTextBoxColumn25.HeaderText = "n3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 41
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "n4"
        Me.DataGridViewTextBoxColumn26.HeaderText = "n4"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 41
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "n5"
        Me.DataGridViewTextBoxColumn27.HeaderText = "n5"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 41
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "hole"
        Me.DataGridViewTextBoxColumn28.HeaderText = "hole"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 53
        '
        'DGV_E1
        '
        Me.DGV_E1.AllowUserToAddRows = False
        Me.DGV_E1.AllowUserToDeleteRows = False
        Me.DGV_E1.AllowUserToResizeColumns = False
        Me.DGV_E1.AllowUserToResizeRows = False
        Me.DGV_E1.AutoGenerateColumns = False
        Me.DGV_E1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_E1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_E1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_E1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DGV_E1.ColumnHeadersHeight = 20
        Me.DGV_E1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_E1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn21, Me.s1, Me.s2, Me.s3, Me.s4, Me.s5, Me.n1, Me.n2, Me.n3, Me.n4, Me.n5, Me.hole})
        Me.DGV_E1.DataSource = Me.ES1
        Me.DGV_E1.EnableHeadersVisualStyles = False
        Me.DGV_E1.Location = New System.Drawing.Point(36, 20)
        Me.DGV_E1.MultiSelect = False
        Me.DGV_E1.Name = "DGV_E1"
        Me.DGV_E1.ReadOnly = True
        Me.DGV_E1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_E1.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_E1.RowHeadersVisible = False
        Me.DGV_E1.RowHeadersWidth = 40
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        Me.DGV_E1.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_E1.RowTemplate.Height = 23
        Me.DGV_E1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_E1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_E1.Size = New System.Drawing.Size(131, 123)
        Me.DGV_E1.TabIndex = 23
        Me.DGV_E1.Tag = "1"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.FillWeight = 62.0!
        Me.NameDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "值"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        's1
        '
        Me.s1.DataPropertyName = "s1"
        Me.s1.HeaderText = "s1"
        Me.s1.Name = "s1"
        Me.s1.ReadOnly = True
        Me.s1.Visible = False
        Me.s1.Width = 41
        '
        's2
        '
        Me.s2.DataPropertyName = "s2"
        Me.s2.HeaderText = "s2"
        Me.s2.Name = "s2"
        Me.s2.ReadOnly = True
        Me.s2.Visible = False
        Me.s2.Width = 41
        '
        's3
        '
        Me.s3.DataPropertyName = "s3"
        Me.s3.HeaderText = "s3"
        Me.s3.Name = "s3"
        Me.s3.ReadOnly = True
        Me.s3.Visible = False
        Me.s3.Width = 41
        '
        's4
        '
        Me.s4.DataPropertyName = "s4"
        Me.s4.HeaderText = "s4"
        Me.s4.Name = "s4"
        Me.s4.ReadOnly = True
        Me.s4.Visible = False
        Me.s4.Width = 41
        '
        's5
        '
        Me.s5.DataPropertyName = "s5"
        Me.s5.HeaderText = "s5"
        Me.s5.Name = "s5"
        Me.s5.ReadOnly = True
        Me.s5.Visible = False
        Me.s5.Width = 41
        '
        'n1
        '
        Me.n1.DataPropertyName = "n1"
        Me.n1.HeaderText = "n1"
        Me.n1.Name = "n1"
        Me.n1.ReadOnly = True
        Me.n1.Visible = False
        Me.n1.Width = 41
        '
        'n2
        '
        Me.n2.DataPropertyName = "n2"
        Me.n2.HeaderText = "n2"
        Me.n2.Name = "n2"
        Me.n2.ReadOnly = True
        Me.n2.Visible = False
        Me.n2.Width = 41
        '
        'n3
        '
        Me.n3.DataPropertyName = "n3"
        Me.n3.HeaderText = "n3"
        Me.n3.Name = "n3"
        Me.n3.ReadOnly = True
        Me.n3.Visible = False
        Me.n3.Width = 41
        '
        'n4
        '
        Me.n4.DataPropertyName = "n4"
        Me.n4.HeaderText = "n4"
        Me.n4.Name = "n4"
        Me.n4.ReadOnly = True
        Me.n4.Visible = False
        Me.n4.Width = 41
        '
        'n5
        '
        Me.n5.DataPropertyName = "n5"
        Me.n5.HeaderText = "n5"
        Me.n5.Name = "n5"
        Me.n5.ReadOnly = True
        Me.n5.Visible = False
        Me.n5.Width = 41
        '
        'hole
        '
        Me.hole.DataPropertyName = "hole"
        Me.hole.HeaderText = "hole"
        Me.hole.Name = "hole"
        Me.hole.ReadOnly = True
        Me.hole.Visible = False
        Me.hole.Width = 53
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.L_title)
        Me.GroupBox8.Controls.Add(Me.GB_ball)
        Me.GroupBox8.Controls.Add(Me.GroupBox5)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.GB_equip)
        Me.GroupBox8.Controls.Add(Me.GroupBox4)
        Me.GroupBox8.Controls.Add(Me.GP1)
        Me.GroupBox8.Location = New System.Drawing.Point(427, 28)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(593, 463)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        '
        'L_title
        '
        Me.L_title.AutoSize = True
        Me.L_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_title.Location = New System.Drawing.Point(470, 403)
        Me.L_title.Name = "L_title"
        Me.L_title.Size = New System.Drawing.Size(117, 17)
        Me.L_title.TabIndex = 14
        Me.L_title.Text = "MHOTOOL 4.0.1.0"
        '
        'SBS0
        '
        Me.SBS0.DataMember = "skill"
        Me.SBS0.DataSource = Me.MhotDataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.怪物掉落ToolStripMenuItem, Me.自动装配器ToolStripMenuItem, Me.设置ToolStripMenuItem, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1025, 25)
        Me.MenuStrip1.TabIndex = 17
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建配方ToolStripMenuItem, Me.读取ToolStripMenuItem, Me.ToolStripSeparator1, Me.保存ToolStripMenuItem, Me.另存为ToolStripMenuItem, Me.ToolStripSeparator2, Me.退出ToolStripMenuItem})
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(58, 21)
        Me.文件ToolStripMenuItem.Text = "文件(&F)"
        '
        '新建配方ToolStripMenuItem
        '
        Me.新建配方ToolStripMenuItem.Name = "新建配方ToolStripMenuItem"
        Me.新建配方ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新建配方ToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.新建配方ToolStripMenuItem.Text = "新建配方(&N)"
        '
        '读取ToolStripMenuItem
        '
        Me.读取ToolStripMenuItem.Name = "读取ToolStripMenuItem"
        Me.读取ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.读取ToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.读取ToolStripMenuItem.Text = "打开配方(&O)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.保存ToolStripMenuItem.Text = "保存(&S)"
        '
        '另存为ToolStripMenuItem
        '
        Me.另存为ToolStripMenuItem.Name = "另存为ToolStripMenuItem"
        Me.另存为ToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.另存为ToolStripMenuItem.Text = "另存为(&A)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(186, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '怪物掉落ToolStripMenuItem
        '
        Me.怪物掉落ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.武器查询ToolStripMenuItem, Me.素材查询ToolStripMenuItem, Me.护石上限查询ToolStripMenuItem, Me.怪物肉质查询ToolStripMenuItem})
        Me.怪物掉落ToolStripMenuItem.Name = "怪物掉落ToolStripMenuItem"
        Me.怪物掉落ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.怪物掉落ToolStripMenuItem.Text = "数据查询"
        '
        '武器查询ToolStripMenuItem
        '
        Me.武器查询ToolStripMenuItem.Name = "武器查询ToolStripMenuItem"
        Me.武器查询ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.武器查询ToolStripMenuItem.Text = "武器查询"
        '
        '素材查询ToolStripMenuItem
        '
        Me.素材查询ToolStripMenuItem.Name = "素材查询ToolStripMenuItem"
        Me.素材查询ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.素材查询ToolStripMenuItem.Text = "素材查询"
        '
        '护石上限查询ToolStripMenuItem
        '
        Me.护石上限查询ToolStripMenuItem.Name = "护石上限查询ToolStripMenuItem"
        Me.护石上限查询ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.护石上限查询ToolStripMenuItem.Text = "护石上限查询"
        '
        '怪物肉质查询ToolStripMenuItem
        '
        Me.怪物肉质查询ToolStripMenuItem.Name = "怪物肉质查询ToolStripMenuItem"
        Me.怪物肉质查询ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.怪物肉质查询ToolStripMenuItem.Text = "怪物肉质查询"
        '
        '自动装配器ToolStripMenuItem
        '
        Me.自动装配器ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.自动装配器ToolStripMenuItem.Name = "自动装配器ToolStripMenuItem"
        Me.自动装配器ToolStripMenuItem.Size = New System.Drawing.Size(124, 21)
        Me.自动装配器ToolStripMenuItem.Text = "自动装配器(开发中)"
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关联配方文件ToolStripMenuItem, Me.窗口始终在最前面ToolStripMenuItem1})
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        '关联配方文件ToolStripMenuItem
        '
        Me.关联配方文件ToolStripMenuItem.Name = "关联配方文件ToolStripMenuItem"
        Me.关联配方文件ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.关联配方文件ToolStripMenuItem.Text = "关联配方文件"
        '
        '窗口始终在最前面ToolStripMenuItem1
        '
        Me.窗口始终在最前面ToolStripMenuItem1.Name = "窗口始终在最前面ToolStripMenuItem1"
        Me.窗口始终在最前面ToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.窗口始终在最前面ToolStripMenuItem1.Text = "窗口始终在最前面"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用说明ToolStripMenuItem, Me.更新履历ToolStripMenuItem, Me.关于ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(61, 21)
        Me.帮助ToolStripMenuItem.Text = "帮助(&H)"
        '
        '使用说明ToolStripMenuItem
        '
        Me.使用说明ToolStripMenuItem.Name = "使用说明ToolStripMenuItem"
        Me.使用说明ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.使用说明ToolStripMenuItem.Text = "使用说明(&M)"
        '
        '更新履历ToolStripMenuItem
        '
        Me.更新履历ToolStripMenuItem.Name = "更新履历ToolStripMenuItem"
        Me.更新履历ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.更新履历ToolStripMenuItem.Text = "更新履历(&L)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        'ES0
        '
        Me.ES0.DataMember = "equip"
        Me.ES0.DataSource = Me.MhotDataSet
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(427, 497)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(593, 178)
        Me.TabControl1.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DGV_sCap)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(585, 152)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "技能说明"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DGV_cl)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(585, 152)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "防具锻造材料"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DGV_cl
        '
        Me.DGV_cl.AllowUserToAddRows = False
        Me.DGV_cl.AllowUserToDeleteRows = False
        Me.DGV_cl.AllowUserToResizeColumns = False
        Me.DGV_cl.AllowUserToResizeRows = False
        Me.DGV_cl.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV_cl.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_cl.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_cl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_cl.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_cl.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_cl.ColumnHeadersHeight = 20
        Me.DGV_cl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_cl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DGV_cl.EnableHeadersVisualStyles = False
        Me.DGV_cl.Location = New System.Drawing.Point(6, 6)
        Me.DGV_cl.MultiSelect = False
        Me.DGV_cl.Name = "DGV_cl"
        Me.DGV_cl.ReadOnly = True
        Me.DGV_cl.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_cl.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGV_cl.RowHeadersVisible = False
        Me.DGV_cl.RowHeadersWidth = 40
        Me.DGV_cl.RowTemplate.Height = 23
        Me.DGV_cl.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DGV_cl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_cl.Size = New System.Drawing.Size(573, 140)
        Me.DGV_cl.TabIndex = 15
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn6.HeaderText = "部"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 22
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "材料1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "材料2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "材料3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 40
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "材料4"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "材料5"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 40
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "材料6"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "搜索集合显示"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CB_S4)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.CB_S3)
        Me.GroupBox3.Controls.Add(Me.CB_S2)
        Me.GroupBox3.Controls.Add(Me.CB_S1)
        Me.GroupBox3.Controls.Add(Me.T_s1)
        Me.GroupBox3.Controls.Add(Me.CB_skill1)
        Me.GroupBox3.Controls.Add(Me.RB_bj)
        Me.GroupBox3.Controls.Add(Me.CB_skill2)
        Me.GroupBox3.Controls.Add(Me.T_s2)
        Me.GroupBox3.Controls.Add(Me.T_s4)
        Me.GroupBox3.Controls.Add(Me.CB_skill3)
        Me.GroupBox3.Controls.Add(Me.RB_jj)
        Me.GroupBox3.Controls.Add(Me.CB_skill4)
        Me.GroupBox3.Controls.Add(Me.T_s3)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 78)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(214, 156)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "根据技能搜索防具"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.T_equipName)
        Me.GroupBox9.Controls.Add(Me.CB_equipName)
        Me.GroupBox9.Controls.Add(Me.CB_hole3)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 240)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(214, 69)
        Me.GroupBox9.TabIndex = 22
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "其他方式搜索防具"
        '
        'BS_M
        '
        Me.BS_M.DataMember = "material"
        Me.BS_M.DataSource = Me.MhotDataSet
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'webClient
        '
        Me.webClient.BaseAddress = ""
        Me.webClient.CachePolicy = Nothing
        Me.webClient.Credentials = Nothing
        Me.webClient.Encoding = CType(resources.GetObject("webClient.Encoding"), System.Text.Encoding)
        Me.webClient.Headers = CType(resources.GetObject("webClient.Headers"), System.Net.WebHeaderCollection)
        Me.webClient.QueryString = CType(resources.GetObject("webClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.webClient.UseDefaultCredentials = False
        '
        'WeaponTableAdapter
        '
        Me.WeaponTableAdapter.ClearBeforeFill = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "MHOTOOL"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.窗口始终在最前面ToolStripMenuItem, Me.退出ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 48)
        '
        '窗口始终在最前面ToolStripMenuItem
        '
        Me.窗口始终在最前面ToolStripMenuItem.Name = "窗口始终在最前面ToolStripMenuItem"
        Me.窗口始终在最前面ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.窗口始终在最前面ToolStripMenuItem.Text = "窗口始终在最前面"
        '
        '退出ToolStripMenuItem1
        '
        Me.退出ToolStripMenuItem1.Name = "退出ToolStripMenuItem1"
        Me.退出ToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.退出ToolStripMenuItem1.Text = "退出"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(770, 498)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "* 红字为绑定。单击材料名可查看详细信息。"
        '
        'mt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1025, 676)
        Me.Controls.Add(Me.LB_weapon)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "mt"
        Me.Text = "MHOTOOL"
        CType(Me.SBS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SBS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BBS1.Sort = "name"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_sCap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.NUD_S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBS0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_equip.ResumeLayout(False)
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Weapon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GP1.ResumeLayout(False)
        Me.GP1.PerformLayout()
        Me.GB_ball.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.NUD_b6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBS5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DGV_E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_E1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.SBS0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ES0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DGV_cl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.BS_M, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
