Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SBS1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MhotDataSet = New mhotDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SBS3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.elb1 = New System.Windows.Forms.ListBox()
        Me.ES1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.elb2 = New System.Windows.Forms.ListBox()
        Me.ES2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.elb3 = New System.Windows.Forms.ListBox()
        Me.ES3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.elb4 = New System.Windows.Forms.ListBox()
        Me.ES4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.elb5 = New System.Windows.Forms.ListBox()
        Me.ES5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_type = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_bj = New System.Windows.Forms.RadioButton()
        Me.RB_jj = New System.Windows.Forms.RadioButton()
        Me.CB_equipName = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_s3 = New System.Windows.Forms.TextBox()
        Me.T_s2 = New System.Windows.Forms.TextBox()
        Me.T_equipName = New System.Windows.Forms.TextBox()
        Me.T_s1 = New System.Windows.Forms.TextBox()
        Me.LB_s3 = New System.Windows.Forms.ListBox()
        Me.LB_s2 = New System.Windows.Forms.ListBox()
        Me.SBS2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LB_s1 = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CB_skill1 = New System.Windows.Forms.CheckBox()
        Me.CB_skill3 = New System.Windows.Forms.CheckBox()
        Me.CB_hole3 = New System.Windows.Forms.CheckBox()
        Me.CB_skill2 = New System.Windows.Forms.CheckBox()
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
        Me.LB_ball = New System.Windows.Forms.ListBox()
        Me.LB_stone = New System.Windows.Forms.ListBox()
        Me.SBS4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_ball = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_stone = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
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
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用说明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新履历ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ES0 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.SBS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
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
        CType(Me.NUD_b5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GP1.SuspendLayout()
        Me.GB_ball.SuspendLayout()
        CType(Me.SBS4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.SBS0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ES0, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "技能搜索1"
        '
        'SBS3
        '
        Me.SBS3.DataMember = "skill"
        Me.SBS3.DataSource = Me.MhotDataSet
        '
        'elb1
        '
        Me.elb1.DataSource = Me.ES1
        Me.elb1.DisplayMember = "name"
        Me.elb1.FormattingEnabled = True
        Me.elb1.ItemHeight = 12
        Me.elb1.Location = New System.Drawing.Point(36, 16)
        Me.elb1.Name = "elb1"
        Me.elb1.Size = New System.Drawing.Size(90, 76)
        Me.elb1.TabIndex = 3
        Me.elb1.Tag = "1"
        Me.elb1.ValueMember = "id"
        '
        'ES1
        '
        Me.ES1.DataMember = "equip"
        Me.ES1.DataSource = Me.MhotDataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "头"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "胸"
        '
        'elb2
        '
        Me.elb2.DataSource = Me.ES2
        Me.elb2.DisplayMember = "name"
        Me.elb2.FormattingEnabled = True
        Me.elb2.ItemHeight = 12
        Me.elb2.Location = New System.Drawing.Point(36, 98)
        Me.elb2.Name = "elb2"
        Me.elb2.Size = New System.Drawing.Size(90, 76)
        Me.elb2.TabIndex = 3
        Me.elb2.Tag = "2"
        Me.elb2.ValueMember = "id"
        '
        'ES2
        '
        Me.ES2.DataMember = "equip"
        Me.ES2.DataSource = Me.MhotDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "腕"
        '
        'elb3
        '
        Me.elb3.DataSource = Me.ES3
        Me.elb3.DisplayMember = "name"
        Me.elb3.FormattingEnabled = True
        Me.elb3.ItemHeight = 12
        Me.elb3.Location = New System.Drawing.Point(36, 180)
        Me.elb3.Name = "elb3"
        Me.elb3.Size = New System.Drawing.Size(90, 76)
        Me.elb3.TabIndex = 3
        Me.elb3.Tag = "3"
        Me.elb3.ValueMember = "id"
        '
        'ES3
        '
        Me.ES3.DataMember = "equip"
        Me.ES3.DataSource = Me.MhotDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "腰"
        '
        'elb4
        '
        Me.elb4.DataSource = Me.ES4
        Me.elb4.DisplayMember = "name"
        Me.elb4.FormattingEnabled = True
        Me.elb4.ItemHeight = 12
        Me.elb4.Location = New System.Drawing.Point(36, 262)
        Me.elb4.Name = "elb4"
        Me.elb4.Size = New System.Drawing.Size(90, 76)
        Me.elb4.TabIndex = 3
        Me.elb4.Tag = "4"
        Me.elb4.ValueMember = "id"
        '
        'ES4
        '
        Me.ES4.DataMember = "equip"
        Me.ES4.DataSource = Me.MhotDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 354)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "腿"
        '
        'elb5
        '
        Me.elb5.DataSource = Me.ES5
        Me.elb5.DisplayMember = "name"
        Me.elb5.FormattingEnabled = True
        Me.elb5.ItemHeight = 12
        Me.elb5.Location = New System.Drawing.Point(36, 344)
        Me.elb5.Name = "elb5"
        Me.elb5.Size = New System.Drawing.Size(90, 64)
        Me.elb5.TabIndex = 3
        Me.elb5.Tag = "5"
        Me.elb5.ValueMember = "id"
        '
        'ES5
        '
        Me.ES5.DataMember = "equip"
        Me.ES5.DataSource = Me.MhotDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "职业"
        '
        'CB_type
        '
        Me.CB_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type.FormattingEnabled = True
        Me.CB_type.Items.AddRange(New Object() {"远", "近"})
        Me.CB_type.Location = New System.Drawing.Point(52, 20)
        Me.CB_type.Name = "CB_type"
        Me.CB_type.Size = New System.Drawing.Size(61, 20)
        Me.CB_type.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_bj)
        Me.GroupBox2.Controls.Add(Me.RB_jj)
        Me.GroupBox2.Controls.Add(Me.CB_equipName)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.T_s3)
        Me.GroupBox2.Controls.Add(Me.T_s2)
        Me.GroupBox2.Controls.Add(Me.T_equipName)
        Me.GroupBox2.Controls.Add(Me.T_s1)
        Me.GroupBox2.Controls.Add(Me.LB_s3)
        Me.GroupBox2.Controls.Add(Me.LB_s2)
        Me.GroupBox2.Controls.Add(Me.LB_s1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CB_type)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.CB_skill1)
        Me.GroupBox2.Controls.Add(Me.CB_skill3)
        Me.GroupBox2.Controls.Add(Me.CB_hole3)
        Me.GroupBox2.Controls.Add(Me.CB_skill2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(186, 397)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "防具搜索"
        '
        'RB_bj
        '
        Me.RB_bj.AutoSize = True
        Me.RB_bj.Location = New System.Drawing.Point(108, 286)
        Me.RB_bj.Name = "RB_bj"
        Me.RB_bj.Size = New System.Drawing.Size(47, 16)
        Me.RB_bj.TabIndex = 23
        Me.RB_bj.Text = "并集"
        Me.RB_bj.UseVisualStyleBackColor = True
        '
        'RB_jj
        '
        Me.RB_jj.AutoSize = True
        Me.RB_jj.Checked = True
        Me.RB_jj.Location = New System.Drawing.Point(108, 258)
        Me.RB_jj.Name = "RB_jj"
        Me.RB_jj.Size = New System.Drawing.Size(47, 16)
        Me.RB_jj.TabIndex = 22
        Me.RB_jj.TabStop = True
        Me.RB_jj.Text = "交集"
        Me.RB_jj.UseVisualStyleBackColor = True
        '
        'CB_equipName
        '
        Me.CB_equipName.AutoSize = True
        Me.CB_equipName.Location = New System.Drawing.Point(152, 341)
        Me.CB_equipName.Name = "CB_equipName"
        Me.CB_equipName.Size = New System.Drawing.Size(15, 14)
        Me.CB_equipName.TabIndex = 21
        Me.CB_equipName.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 215)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "简拼"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(103, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "简拼"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "简拼"
        '
        'T_s3
        '
        Me.T_s3.Location = New System.Drawing.Point(51, 212)
        Me.T_s3.Name = "T_s3"
        Me.T_s3.Size = New System.Drawing.Size(32, 21)
        Me.T_s3.TabIndex = 20
        '
        'T_s2
        '
        Me.T_s2.Location = New System.Drawing.Point(142, 72)
        Me.T_s2.Name = "T_s2"
        Me.T_s2.Size = New System.Drawing.Size(32, 21)
        Me.T_s2.TabIndex = 20
        '
        'T_equipName
        '
        Me.T_equipName.Location = New System.Drawing.Point(86, 338)
        Me.T_equipName.Name = "T_equipName"
        Me.T_equipName.Size = New System.Drawing.Size(60, 21)
        Me.T_equipName.TabIndex = 20
        '
        'T_s1
        '
        Me.T_s1.Location = New System.Drawing.Point(55, 72)
        Me.T_s1.Name = "T_s1"
        Me.T_s1.Size = New System.Drawing.Size(32, 21)
        Me.T_s1.TabIndex = 20
        '
        'LB_s3
        '
        Me.LB_s3.DataSource = Me.SBS3
        Me.LB_s3.DisplayMember = "name"
        Me.LB_s3.FormattingEnabled = True
        Me.LB_s3.ItemHeight = 12
        Me.LB_s3.Location = New System.Drawing.Point(7, 239)
        Me.LB_s3.Name = "LB_s3"
        Me.LB_s3.Size = New System.Drawing.Size(72, 88)
        Me.LB_s3.TabIndex = 19
        Me.LB_s3.ValueMember = "id"
        '
        'LB_s2
        '
        Me.LB_s2.DataSource = Me.SBS2
        Me.LB_s2.DisplayMember = "name"
        Me.LB_s2.FormattingEnabled = True
        Me.LB_s2.ItemHeight = 12
        Me.LB_s2.Location = New System.Drawing.Point(102, 98)
        Me.LB_s2.Name = "LB_s2"
        Me.LB_s2.Size = New System.Drawing.Size(72, 88)
        Me.LB_s2.TabIndex = 19
        Me.LB_s2.ValueMember = "id"
        '
        'SBS2
        '
        Me.SBS2.DataMember = "skill"
        Me.SBS2.DataSource = Me.MhotDataSet
        '
        'LB_s1
        '
        Me.LB_s1.DataSource = Me.SBS1
        Me.LB_s1.DisplayMember = "name"
        Me.LB_s1.FormattingEnabled = True
        Me.LB_s1.ItemHeight = 12
        Me.LB_s1.Location = New System.Drawing.Point(11, 98)
        Me.LB_s1.Name = "LB_s1"
        Me.LB_s1.Size = New System.Drawing.Size(72, 88)
        Me.LB_s1.TabIndex = 18
        Me.LB_s1.ValueMember = "id"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "名称简拼搜索"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 194)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 12)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "技能搜索3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 12)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "仅列出3孔防具"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(100, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "技能搜索2"
        '
        'CB_skill1
        '
        Me.CB_skill1.AutoSize = True
        Me.CB_skill1.Checked = True
        Me.CB_skill1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_skill1.Location = New System.Drawing.Point(72, 54)
        Me.CB_skill1.Name = "CB_skill1"
        Me.CB_skill1.Size = New System.Drawing.Size(15, 14)
        Me.CB_skill1.TabIndex = 2
        Me.CB_skill1.UseVisualStyleBackColor = True
        '
        'CB_skill3
        '
        Me.CB_skill3.AutoSize = True
        Me.CB_skill3.Location = New System.Drawing.Point(68, 194)
        Me.CB_skill3.Name = "CB_skill3"
        Me.CB_skill3.Size = New System.Drawing.Size(15, 14)
        Me.CB_skill3.TabIndex = 2
        Me.CB_skill3.UseVisualStyleBackColor = True
        '
        'CB_hole3
        '
        Me.CB_hole3.AutoSize = True
        Me.CB_hole3.Location = New System.Drawing.Point(93, 364)
        Me.CB_hole3.Name = "CB_hole3"
        Me.CB_hole3.Size = New System.Drawing.Size(15, 14)
        Me.CB_hole3.TabIndex = 2
        Me.CB_hole3.UseVisualStyleBackColor = True
        '
        'CB_skill2
        '
        Me.CB_skill2.AutoSize = True
        Me.CB_skill2.Location = New System.Drawing.Point(159, 54)
        Me.CB_skill2.Name = "CB_skill2"
        Me.CB_skill2.Size = New System.Drawing.Size(15, 14)
        Me.CB_skill2.TabIndex = 2
        Me.CB_skill2.UseVisualStyleBackColor = True
        '
        'BBS1
        '
        Me.BBS1.DataMember = "ball"
        Me.BBS1.DataSource = Me.MhotDataSet
        Me.BBS1.Filter = "e=1"
        Me.BBS1.Sort = "name"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(462, 361)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(135, 43)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "配方交流群123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "流光分群   987654321"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DGV1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 262)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(445, 164)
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
        Me.DGV1.Size = New System.Drawing.Size(428, 138)
        Me.DGV1.TabIndex = 0
        '
        'Column9
        '
        Me.Column9.HeaderText = "技能"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "头"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 30
        '
        'Column2
        '
        Me.Column2.HeaderText = "胸"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 30
        '
        'Column3
        '
        Me.Column3.HeaderText = "腕"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 30
        '
        'Column4
        '
        Me.Column4.HeaderText = "腰"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 30
        '
        'Column5
        '
        Me.Column5.HeaderText = "腿"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 30
        '
        'Column6
        '
        Me.Column6.HeaderText = "珠"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 30
        '
        'Column7
        '
        Me.Column7.HeaderText = "护"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 30
        '
        'Column8
        '
        Me.Column8.HeaderText = "总"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 30
        '
        'Column10
        '
        Me.Column10.HeaderText = "发动"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 135
        '
        'DGV_sCap
        '
        Me.DGV_sCap.AllowUserToAddRows = False
        Me.DGV_sCap.AllowUserToDeleteRows = False
        Me.DGV_sCap.AllowUserToResizeRows = False
        Me.DGV_sCap.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_sCap.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_sCap.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn9, Me.Column11, Me.DataGridViewTextBoxColumn10})
        Me.DGV_sCap.Location = New System.Drawing.Point(365, 462)
        Me.DGV_sCap.MultiSelect = False
        Me.DGV_sCap.Name = "DGV_sCap"
        Me.DGV_sCap.RowHeadersVisible = False
        Me.DGV_sCap.RowTemplate.Height = 23
        Me.DGV_sCap.Size = New System.Drawing.Size(572, 147)
        Me.DGV_sCap.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "技能"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "点"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 30
        '
        'Column11
        '
        Me.Column11.HeaderText = "发动"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 120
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
        Me.GroupBox5.Location = New System.Drawing.Point(465, 283)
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
        Me.NUD_S2.Name = "NUD_S2"
        Me.NUD_S2.Size = New System.Drawing.Size(34, 21)
        Me.NUD_S2.TabIndex = 4
        Me.NUD_S2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_S1
        '
        Me.NUD_S1.Location = New System.Drawing.Point(75, 20)
        Me.NUD_S1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_S1.Name = "NUD_S1"
        Me.NUD_S1.Size = New System.Drawing.Size(34, 21)
        Me.NUD_S1.TabIndex = 4
        Me.NUD_S1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'B_S2
        '
        Me.B_S2.BackColor = System.Drawing.Color.White
        Me.B_S2.Location = New System.Drawing.Point(9, 47)
        Me.B_S2.Name = "B_S2"
        Me.B_S2.Size = New System.Drawing.Size(60, 23)
        Me.B_S2.TabIndex = 3
        Me.B_S2.Tag = "10"
        Me.B_S2.UseVisualStyleBackColor = False
        '
        'B_S1
        '
        Me.B_S1.BackColor = System.Drawing.Color.White
        Me.B_S1.Location = New System.Drawing.Point(9, 20)
        Me.B_S1.Name = "B_S1"
        Me.B_S1.Size = New System.Drawing.Size(60, 23)
        Me.B_S1.TabIndex = 3
        Me.B_S1.Tag = "10"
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
        Me.B_b1.Location = New System.Drawing.Point(8, 21)
        Me.B_b1.Name = "B_b1"
        Me.B_b1.Size = New System.Drawing.Size(60, 23)
        Me.B_b1.TabIndex = 3
        Me.B_b1.Tag = "1"
        Me.B_b1.UseVisualStyleBackColor = False
        '
        'B_b2
        '
        Me.B_b2.BackColor = System.Drawing.Color.White
        Me.B_b2.Location = New System.Drawing.Point(8, 52)
        Me.B_b2.Name = "B_b2"
        Me.B_b2.Size = New System.Drawing.Size(60, 23)
        Me.B_b2.TabIndex = 3
        Me.B_b2.Tag = "2"
        Me.B_b2.UseVisualStyleBackColor = False
        '
        'B_b3
        '
        Me.B_b3.BackColor = System.Drawing.Color.White
        Me.B_b3.Location = New System.Drawing.Point(8, 105)
        Me.B_b3.Name = "B_b3"
        Me.B_b3.Size = New System.Drawing.Size(60, 23)
        Me.B_b3.TabIndex = 3
        Me.B_b3.Tag = "3"
        Me.B_b3.UseVisualStyleBackColor = False
        '
        'B_b4
        '
        Me.B_b4.BackColor = System.Drawing.Color.White
        Me.B_b4.Location = New System.Drawing.Point(8, 136)
        Me.B_b4.Name = "B_b4"
        Me.B_b4.Size = New System.Drawing.Size(60, 23)
        Me.B_b4.TabIndex = 3
        Me.B_b4.Tag = "4"
        Me.B_b4.UseVisualStyleBackColor = False
        '
        'B_b5
        '
        Me.B_b5.BackColor = System.Drawing.Color.White
        Me.B_b5.Location = New System.Drawing.Point(8, 79)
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
        Me.GB_equip.Size = New System.Drawing.Size(445, 153)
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_equip.ColumnHeadersHeight = 20
        Me.DGV_equip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_equip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        Me.DGV_equip.EnableHeadersVisualStyles = False
        Me.DGV_equip.Location = New System.Drawing.Point(8, 20)
        Me.DGV_equip.MultiSelect = False
        Me.DGV_equip.Name = "DGV_equip"
        Me.DGV_equip.ReadOnly = True
        Me.DGV_equip.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_equip.RowHeadersVisible = False
        Me.DGV_equip.RowHeadersWidth = 40
        Me.DGV_equip.RowTemplate.Height = 23
        Me.DGV_equip.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_equip.Size = New System.Drawing.Size(428, 122)
        Me.DGV_equip.TabIndex = 14
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "部"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "属性1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "属性2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "属性3"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "属性4"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 50
        '
        'Column14
        '
        Me.Column14.HeaderText = "属性5"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column14.Width = 50
        '
        'Column15
        '
        Me.Column15.HeaderText = "孔"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column15.Width = 25
        '
        'Column16
        '
        Me.Column16.HeaderText = "值"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column16.Width = 30
        '
        'NUD_b5
        '
        Me.NUD_b5.Location = New System.Drawing.Point(74, 78)
        Me.NUD_b5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b5.Name = "NUD_b5"
        Me.NUD_b5.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b5.TabIndex = 5
        Me.NUD_b5.Tag = "5"
        Me.NUD_b5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b4
        '
        Me.NUD_b4.Location = New System.Drawing.Point(74, 137)
        Me.NUD_b4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b4.Name = "NUD_b4"
        Me.NUD_b4.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b4.TabIndex = 5
        Me.NUD_b4.Tag = "4"
        Me.NUD_b4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b3
        '
        Me.NUD_b3.Location = New System.Drawing.Point(74, 104)
        Me.NUD_b3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b3.Name = "NUD_b3"
        Me.NUD_b3.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b3.TabIndex = 5
        Me.NUD_b3.Tag = "3"
        Me.NUD_b3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b2
        '
        Me.NUD_b2.Location = New System.Drawing.Point(74, 51)
        Me.NUD_b2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_b2.Name = "NUD_b2"
        Me.NUD_b2.Size = New System.Drawing.Size(34, 21)
        Me.NUD_b2.TabIndex = 5
        Me.NUD_b2.Tag = "2"
        Me.NUD_b2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_b1
        '
        Me.NUD_b1.Location = New System.Drawing.Point(74, 22)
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
        Me.T_weapon.Location = New System.Drawing.Point(63, 65)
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
        Me.GB_ball.Controls.Add(Me.B_b5)
        Me.GB_ball.Controls.Add(Me.B_b4)
        Me.GB_ball.Controls.Add(Me.NUD_b5)
        Me.GB_ball.Controls.Add(Me.B_b3)
        Me.GB_ball.Controls.Add(Me.NUD_b4)
        Me.GB_ball.Controls.Add(Me.B_b2)
        Me.GB_ball.Controls.Add(Me.NUD_b3)
        Me.GB_ball.Controls.Add(Me.NUD_b2)
        Me.GB_ball.Controls.Add(Me.B_b1)
        Me.GB_ball.Controls.Add(Me.NUD_b1)
        Me.GB_ball.Location = New System.Drawing.Point(466, 106)
        Me.GB_ball.Name = "GB_ball"
        Me.GB_ball.Size = New System.Drawing.Size(119, 171)
        Me.GB_ball.TabIndex = 13
        Me.GB_ball.TabStop = False
        Me.GB_ball.Text = "技能珠"
        '
        'LB_ball
        '
        Me.LB_ball.DataSource = Me.BBS1
        Me.LB_ball.DisplayMember = "name"
        Me.LB_ball.FormattingEnabled = True
        Me.LB_ball.ItemHeight = 12
        Me.LB_ball.Location = New System.Drawing.Point(5, 44)
        Me.LB_ball.Name = "LB_ball"
        Me.LB_ball.Size = New System.Drawing.Size(72, 76)
        Me.LB_ball.TabIndex = 11
        Me.LB_ball.ValueMember = "id"
        '
        'LB_stone
        '
        Me.LB_stone.DataSource = Me.SBS4
        Me.LB_stone.DisplayMember = "name"
        Me.LB_stone.FormattingEnabled = True
        Me.LB_stone.ItemHeight = 12
        Me.LB_stone.Location = New System.Drawing.Point(6, 45)
        Me.LB_stone.Name = "LB_stone"
        Me.LB_stone.Size = New System.Drawing.Size(72, 76)
        Me.LB_stone.TabIndex = 12
        Me.LB_stone.ValueMember = "id"
        '
        'SBS4
        '
        Me.SBS4.DataMember = "skill"
        Me.SBS4.DataSource = Me.MhotDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.T_ball)
        Me.GroupBox1.Controls.Add(Me.LB_ball)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 431)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(92, 133)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "技能珠选择"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "简拼"
        '
        'T_ball
        '
        Me.T_ball.Location = New System.Drawing.Point(44, 20)
        Me.T_ball.Name = "T_ball"
        Me.T_ball.Size = New System.Drawing.Size(32, 21)
        Me.T_ball.TabIndex = 17
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.T_stone)
        Me.GroupBox6.Controls.Add(Me.LB_stone)
        Me.GroupBox6.Location = New System.Drawing.Point(107, 431)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(88, 133)
        Me.GroupBox6.TabIndex = 15
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "护石选择"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "简拼"
        '
        'T_stone
        '
        Me.T_stone.Location = New System.Drawing.Point(40, 20)
        Me.T_stone.Name = "T_stone"
        Me.T_stone.Size = New System.Drawing.Size(37, 21)
        Me.T_stone.TabIndex = 13
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.elb2)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.elb3)
        Me.GroupBox7.Controls.Add(Me.elb1)
        Me.GroupBox7.Controls.Add(Me.elb4)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.elb5)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Location = New System.Drawing.Point(201, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(137, 422)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "防具选择(双击确定)"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.LinkLabel1)
        Me.GroupBox8.Controls.Add(Me.GB_ball)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.GroupBox5)
        Me.GroupBox8.Controls.Add(Me.GB_equip)
        Me.GroupBox8.Controls.Add(Me.GroupBox4)
        Me.GroupBox8.Controls.Add(Me.GP1)
        Me.GroupBox8.Location = New System.Drawing.Point(352, 27)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(608, 429)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(464, 408)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(137, 12)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "百度贴吧配方发布专用帖"
        '
        'SBS0
        '
        Me.SBS0.DataMember = "skill"
        Me.SBS0.DataSource = Me.MhotDataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 25)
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
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用说明ToolStripMenuItem, Me.更新履历ToolStripMenuItem})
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
        'ES0
        '
        Me.ES0.DataMember = "equip"
        Me.ES0.DataSource = Me.MhotDataSet
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 619)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DGV_sCap)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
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
        CType(Me.SBS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_sCap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.NUD_S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBS0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_equip.ResumeLayout(False)
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.SBS4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.SBS0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ES0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
