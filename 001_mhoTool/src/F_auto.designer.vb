<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_auto
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_auto))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RB_jc = New System.Windows.Forms.RadioButton()
        Me.RB_yc = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.B_stone2 = New System.Windows.Forms.Button()
        Me.B_stone1 = New System.Windows.Forms.Button()
        Me.NUD_stone2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_stone1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_stone = New System.Windows.Forms.ComboBox()
        Me.BS_Skill = New System.Windows.Forms.BindingSource(Me.components)
        Me.MhotDataSet = New mhoTool.mhotDataSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_searchStone = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB_useBall3 = New System.Windows.Forms.RadioButton()
        Me.RB_useBall2 = New System.Windows.Forms.RadioButton()
        Me.RB_useBall1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB_useEquip3 = New System.Windows.Forms.RadioButton()
        Me.RB_useEquip2 = New System.Windows.Forms.RadioButton()
        Me.RB_useEquip1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.B_s6 = New System.Windows.Forms.Button()
        Me.B_s5 = New System.Windows.Forms.Button()
        Me.B_s4 = New System.Windows.Forms.Button()
        Me.B_s3 = New System.Windows.Forms.Button()
        Me.B_s2 = New System.Windows.Forms.Button()
        Me.B_s1 = New System.Windows.Forms.Button()
        Me.CB_skill = New System.Windows.Forms.ComboBox()
        Me.BS_SCap = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_searchSkill = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.B_search = New System.Windows.Forms.Button()
        Me.SCapTableAdapter = New mhoTool.mhotDataSetTableAdapters.sCapTableAdapter()
        Me.SkillTableAdapter = New mhoTool.mhotDataSetTableAdapters.skillTableAdapter()
        Me.BS_Equip = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipTableAdapter = New mhoTool.mhotDataSetTableAdapters.equipTableAdapter()
        Me.BS_ball = New System.Windows.Forms.BindingSource(Me.components)
        Me.BallTableAdapter = New mhoTool.mhotDataSetTableAdapters.ballTableAdapter()
        Me.PB1 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NUD_stone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_stone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Skill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.BS_SCap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Equip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_ball, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.RB_jc)
        Me.GroupBox2.Controls.Add(Me.RB_yc)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 45)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "职业设置"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(8, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "职业"
        '
        'RB_jc
        '
        Me.RB_jc.AutoSize = True
        Me.RB_jc.Location = New System.Drawing.Point(94, 21)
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
        Me.RB_yc.Location = New System.Drawing.Point(46, 21)
        Me.RB_yc.Name = "RB_yc"
        Me.RB_yc.Size = New System.Drawing.Size(47, 16)
        Me.RB_yc.TabIndex = 22
        Me.RB_yc.TabStop = True
        Me.RB_yc.Text = "远程"
        Me.RB_yc.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.B_stone2)
        Me.GroupBox6.Controls.Add(Me.B_stone1)
        Me.GroupBox6.Controls.Add(Me.NUD_stone2)
        Me.GroupBox6.Controls.Add(Me.NUD_stone1)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.CB_stone)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.T_searchStone)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 321)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(174, 117)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "护石设置"
        '
        'B_stone2
        '
        Me.B_stone2.BackColor = System.Drawing.Color.White
        Me.B_stone2.Location = New System.Drawing.Point(46, 73)
        Me.B_stone2.Name = "B_stone2"
        Me.B_stone2.Size = New System.Drawing.Size(68, 23)
        Me.B_stone2.TabIndex = 26
        Me.B_stone2.Tag = "2"
        Me.B_stone2.UseVisualStyleBackColor = False
        '
        'B_stone1
        '
        Me.B_stone1.BackColor = System.Drawing.Color.White
        Me.B_stone1.Location = New System.Drawing.Point(46, 47)
        Me.B_stone1.Name = "B_stone1"
        Me.B_stone1.Size = New System.Drawing.Size(68, 23)
        Me.B_stone1.TabIndex = 26
        Me.B_stone1.Tag = "1"
        Me.B_stone1.UseVisualStyleBackColor = False
        '
        'NUD_stone2
        '
        Me.NUD_stone2.Location = New System.Drawing.Point(120, 73)
        Me.NUD_stone2.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_stone2.Name = "NUD_stone2"
        Me.NUD_stone2.Size = New System.Drawing.Size(34, 21)
        Me.NUD_stone2.TabIndex = 25
        Me.NUD_stone2.Tag = "2"
        Me.NUD_stone2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_stone1
        '
        Me.NUD_stone1.Location = New System.Drawing.Point(120, 49)
        Me.NUD_stone1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_stone1.Name = "NUD_stone1"
        Me.NUD_stone1.Size = New System.Drawing.Size(34, 21)
        Me.NUD_stone1.TabIndex = 25
        Me.NUD_stone1.Tag = "1"
        Me.NUD_stone1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "属性2"
        '
        'CB_stone
        '
        Me.CB_stone.DataSource = Me.BS_Skill
        Me.CB_stone.DisplayMember = "name"
        Me.CB_stone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_stone.FormattingEnabled = True
        Me.CB_stone.Location = New System.Drawing.Point(93, 20)
        Me.CB_stone.Name = "CB_stone"
        Me.CB_stone.Size = New System.Drawing.Size(65, 20)
        Me.CB_stone.TabIndex = 24
        Me.CB_stone.ValueMember = "id"
        '
        'BS_Skill
        '
        Me.BS_Skill.DataMember = "skill"
        Me.BS_Skill.DataSource = Me.MhotDataSet
        '
        'MhotDataSet
        '
        Me.MhotDataSet.DataSetName = "mhotDataSet"
        Me.MhotDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "搜索"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "属性1"
        '
        'T_searchStone
        '
        Me.T_searchStone.Location = New System.Drawing.Point(46, 20)
        Me.T_searchStone.Name = "T_searchStone"
        Me.T_searchStone.Size = New System.Drawing.Size(38, 21)
        Me.T_searchStone.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB_useBall3)
        Me.GroupBox1.Controls.Add(Me.RB_useBall2)
        Me.GroupBox1.Controls.Add(Me.RB_useBall1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 444)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 91)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "技能珠设置"
        '
        'RB_useBall3
        '
        Me.RB_useBall3.AutoSize = True
        Me.RB_useBall3.Location = New System.Drawing.Point(11, 65)
        Me.RB_useBall3.Name = "RB_useBall3"
        Me.RB_useBall3.Size = New System.Drawing.Size(95, 16)
        Me.RB_useBall3.TabIndex = 0
        Me.RB_useBall3.Text = "不使用技能珠"
        Me.RB_useBall3.UseVisualStyleBackColor = True
        '
        'RB_useBall2
        '
        Me.RB_useBall2.AutoSize = True
        Me.RB_useBall2.Location = New System.Drawing.Point(11, 43)
        Me.RB_useBall2.Name = "RB_useBall2"
        Me.RB_useBall2.Size = New System.Drawing.Size(119, 16)
        Me.RB_useBall2.TabIndex = 0
        Me.RB_useBall2.Text = "仅使用初阶技能珠"
        Me.RB_useBall2.UseVisualStyleBackColor = True
        '
        'RB_useBall1
        '
        Me.RB_useBall1.AutoSize = True
        Me.RB_useBall1.Checked = True
        Me.RB_useBall1.Location = New System.Drawing.Point(11, 21)
        Me.RB_useBall1.Name = "RB_useBall1"
        Me.RB_useBall1.Size = New System.Drawing.Size(107, 16)
        Me.RB_useBall1.TabIndex = 0
        Me.RB_useBall1.TabStop = True
        Me.RB_useBall1.Text = "使用所有技能珠"
        Me.RB_useBall1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RB_useEquip3)
        Me.GroupBox3.Controls.Add(Me.RB_useEquip2)
        Me.GroupBox3.Controls.Add(Me.RB_useEquip1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 542)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 100)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "防具设置"
        '
        'RB_useEquip3
        '
        Me.RB_useEquip3.AutoSize = True
        Me.RB_useEquip3.Location = New System.Drawing.Point(11, 67)
        Me.RB_useEquip3.Name = "RB_useEquip3"
        Me.RB_useEquip3.Size = New System.Drawing.Size(107, 16)
        Me.RB_useEquip3.TabIndex = 0
        Me.RB_useEquip3.Text = "仅使用高阶防具"
        Me.RB_useEquip3.UseVisualStyleBackColor = True
        '
        'RB_useEquip2
        '
        Me.RB_useEquip2.AutoSize = True
        Me.RB_useEquip2.Location = New System.Drawing.Point(11, 45)
        Me.RB_useEquip2.Name = "RB_useEquip2"
        Me.RB_useEquip2.Size = New System.Drawing.Size(107, 16)
        Me.RB_useEquip2.TabIndex = 0
        Me.RB_useEquip2.Text = "仅使用初阶防具"
        Me.RB_useEquip2.UseVisualStyleBackColor = True
        '
        'RB_useEquip1
        '
        Me.RB_useEquip1.AutoSize = True
        Me.RB_useEquip1.Checked = True
        Me.RB_useEquip1.Location = New System.Drawing.Point(11, 23)
        Me.RB_useEquip1.Name = "RB_useEquip1"
        Me.RB_useEquip1.Size = New System.Drawing.Size(95, 16)
        Me.RB_useEquip1.TabIndex = 0
        Me.RB_useEquip1.TabStop = True
        Me.RB_useEquip1.Text = "使用所有防具"
        Me.RB_useEquip1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.B_s6)
        Me.GroupBox4.Controls.Add(Me.B_s5)
        Me.GroupBox4.Controls.Add(Me.B_s4)
        Me.GroupBox4.Controls.Add(Me.B_s3)
        Me.GroupBox4.Controls.Add(Me.B_s2)
        Me.GroupBox4.Controls.Add(Me.B_s1)
        Me.GroupBox4.Controls.Add(Me.CB_skill)
        Me.GroupBox4.Controls.Add(Me.T_searchSkill)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 63)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(173, 252)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "发动技能设置"
        '
        'B_s6
        '
        Me.B_s6.BackColor = System.Drawing.Color.White
        Me.B_s6.Location = New System.Drawing.Point(6, 220)
        Me.B_s6.Name = "B_s6"
        Me.B_s6.Size = New System.Drawing.Size(148, 23)
        Me.B_s6.TabIndex = 25
        Me.B_s6.Tag = "6"
        Me.B_s6.UseVisualStyleBackColor = False
        '
        'B_s5
        '
        Me.B_s5.BackColor = System.Drawing.Color.White
        Me.B_s5.Location = New System.Drawing.Point(6, 191)
        Me.B_s5.Name = "B_s5"
        Me.B_s5.Size = New System.Drawing.Size(148, 23)
        Me.B_s5.TabIndex = 25
        Me.B_s5.Tag = "5"
        Me.B_s5.UseVisualStyleBackColor = False
        '
        'B_s4
        '
        Me.B_s4.BackColor = System.Drawing.Color.White
        Me.B_s4.Location = New System.Drawing.Point(6, 162)
        Me.B_s4.Name = "B_s4"
        Me.B_s4.Size = New System.Drawing.Size(148, 23)
        Me.B_s4.TabIndex = 25
        Me.B_s4.Tag = "4"
        Me.B_s4.UseVisualStyleBackColor = False
        '
        'B_s3
        '
        Me.B_s3.BackColor = System.Drawing.Color.White
        Me.B_s3.Location = New System.Drawing.Point(6, 133)
        Me.B_s3.Name = "B_s3"
        Me.B_s3.Size = New System.Drawing.Size(148, 23)
        Me.B_s3.TabIndex = 25
        Me.B_s3.Tag = "3"
        Me.B_s3.UseVisualStyleBackColor = False
        '
        'B_s2
        '
        Me.B_s2.BackColor = System.Drawing.Color.White
        Me.B_s2.Location = New System.Drawing.Point(6, 104)
        Me.B_s2.Name = "B_s2"
        Me.B_s2.Size = New System.Drawing.Size(148, 23)
        Me.B_s2.TabIndex = 25
        Me.B_s2.Tag = "2"
        Me.B_s2.UseVisualStyleBackColor = False
        '
        'B_s1
        '
        Me.B_s1.BackColor = System.Drawing.Color.White
        Me.B_s1.Location = New System.Drawing.Point(6, 75)
        Me.B_s1.Name = "B_s1"
        Me.B_s1.Size = New System.Drawing.Size(148, 23)
        Me.B_s1.TabIndex = 25
        Me.B_s1.Tag = "1"
        Me.B_s1.UseVisualStyleBackColor = False
        '
        'CB_skill
        '
        Me.CB_skill.DataSource = Me.BS_SCap
        Me.CB_skill.DisplayMember = "skill"
        Me.CB_skill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_skill.FormattingEnabled = True
        Me.CB_skill.Location = New System.Drawing.Point(9, 49)
        Me.CB_skill.Name = "CB_skill"
        Me.CB_skill.Size = New System.Drawing.Size(145, 20)
        Me.CB_skill.TabIndex = 24
        Me.CB_skill.ValueMember = "id"
        '
        'BS_SCap
        '
        Me.BS_SCap.DataMember = "sCap"
        Me.BS_SCap.DataSource = Me.MhotDataSet
        Me.BS_SCap.Filter = "point>0"
        '
        'T_searchSkill
        '
        Me.T_searchSkill.Location = New System.Drawing.Point(45, 20)
        Me.T_searchSkill.Name = "T_searchSkill"
        Me.T_searchSkill.Size = New System.Drawing.Size(109, 21)
        Me.T_searchSkill.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "搜索"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column13, Me.Column14})
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Location = New System.Drawing.Point(192, 63)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowTemplate.Height = 23
        Me.DGV1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV1.Size = New System.Drawing.Size(530, 375)
        Me.DGV1.TabIndex = 20
        '
        'B_search
        '
        Me.B_search.BackColor = System.Drawing.Color.White
        Me.B_search.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_search.Location = New System.Drawing.Point(192, 24)
        Me.B_search.Name = "B_search"
        Me.B_search.Size = New System.Drawing.Size(530, 33)
        Me.B_search.TabIndex = 26
        Me.B_search.Tag = "1"
        Me.B_search.Text = "开始搜索"
        Me.B_search.UseVisualStyleBackColor = False
        '
        'SCapTableAdapter
        '
        Me.SCapTableAdapter.ClearBeforeFill = True
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'BS_Equip
        '
        Me.BS_Equip.DataMember = "equip"
        Me.BS_Equip.DataSource = Me.MhotDataSet
        '
        'EquipTableAdapter
        '
        Me.EquipTableAdapter.ClearBeforeFill = True
        '
        'BS_ball
        '
        Me.BS_ball.DataMember = "ball"
        Me.BS_ball.DataSource = Me.MhotDataSet
        '
        'BallTableAdapter
        '
        Me.BallTableAdapter.ClearBeforeFill = True
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(192, 26)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(530, 31)
        Me.PB1.TabIndex = 27
        Me.PB1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(215, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(494, 21)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "本功能还在开发阶段，结果仅供参考，切勿使用。"
        '
        'Column9
        '
        Me.Column9.HeaderText = "ID"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.Width = 30
        '
        'Column1
        '
        Me.Column1.HeaderText = "头"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "胸"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "腕"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.Width = 80
        '
        'Column4
        '
        Me.Column4.HeaderText = "腰"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "腿"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.Width = 80
        '
        'Column13
        '
        Me.Column13.HeaderText = "孔"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 40
        '
        'Column14
        '
        Me.Column14.HeaderText = "价"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Width = 40
        '
        'F_auto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 655)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.B_search)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_auto"
        Me.Text = "MHOTOOL 自动装配"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NUD_stone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_stone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Skill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.BS_SCap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Equip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_ball, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RB_jc As System.Windows.Forms.RadioButton
    Friend WithEvents RB_yc As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_stone As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_searchStone As System.Windows.Forms.TextBox
    Friend WithEvents NUD_stone2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_stone1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_useBall3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_useBall2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_useBall1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_useEquip3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_useEquip2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_useEquip1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_skill As System.Windows.Forms.ComboBox
    Friend WithEvents T_searchSkill As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_stone2 As System.Windows.Forms.Button
    Friend WithEvents B_stone1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B_s6 As System.Windows.Forms.Button
    Friend WithEvents B_s5 As System.Windows.Forms.Button
    Friend WithEvents B_s4 As System.Windows.Forms.Button
    Friend WithEvents B_s3 As System.Windows.Forms.Button
    Friend WithEvents B_s2 As System.Windows.Forms.Button
    Friend WithEvents B_s1 As System.Windows.Forms.Button
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents B_search As System.Windows.Forms.Button
    Friend WithEvents MhotDataSet As mhoTool.mhotDataSet
    Friend WithEvents BS_SCap As System.Windows.Forms.BindingSource
    Friend WithEvents SCapTableAdapter As mhoTool.mhotDataSetTableAdapters.sCapTableAdapter
    Friend WithEvents BS_Skill As System.Windows.Forms.BindingSource
    Friend WithEvents SkillTableAdapter As mhoTool.mhotDataSetTableAdapters.skillTableAdapter
    Friend WithEvents BS_Equip As System.Windows.Forms.BindingSource
    Friend WithEvents EquipTableAdapter As mhoTool.mhotDataSetTableAdapters.equipTableAdapter
    Friend WithEvents BS_ball As System.Windows.Forms.BindingSource
    Friend WithEvents BallTableAdapter As mhoTool.mhotDataSetTableAdapters.ballTableAdapter
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
