<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_search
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_search))
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BS_Material = New System.Windows.Forms.BindingSource(Me.components)
        Me.MhotDataSet = New mhoTool.mhotDataSet()
        Me.T_materialName = New System.Windows.Forms.TextBox()
        Me.RB_monsterName = New System.Windows.Forms.RadioButton()
        Me.RB_materialName = New System.Windows.Forms.RadioButton()
        Me.CB_monsterName = New System.Windows.Forms.ComboBox()
        Me.MaterialTableAdapter = New mhoTool.mhotDataSetTableAdapters.materialTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_skill = New System.Windows.Forms.TextBox()
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.mname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fullname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hh1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hh2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hh3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hh4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hh5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BS_Skill = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LB_weak2 = New System.Windows.Forms.ListBox()
        Me.BS_Weak2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_Weak2 = New System.Windows.Forms.DataGridView()
        Me.气绝 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.毒 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.麻 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.眠 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.落穴 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.麻痹 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.闪光 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.音爆 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Weak = New System.Windows.Forms.DataGridView()
        Me.part = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.斩 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.打 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.弹 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.火 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.水 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.雷 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冰 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.龙 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bs_Weak = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkillTableAdapter = New mhoTool.mhotDataSetTableAdapters.skillTableAdapter()
        Me.WeakTableAdapter = New mhoTool.mhotDataSetTableAdapters.weakTableAdapter()
        Me.Weak2TableAdapter = New mhoTool.mhotDataSetTableAdapters.weak2TableAdapter()
        Me.BS_ball = New System.Windows.Forms.BindingSource(Me.components)
        Me.BallTableAdapter = New mhoTool.mhotDataSetTableAdapters.ballTableAdapter()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Skill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.BS_Weak2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Weak2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Weak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_Weak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_ball, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.AutoGenerateColumns = False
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
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.PartDataGridViewTextBoxColumn, Me.SourceDataGridViewTextBoxColumn, Me.Column1})
        Me.DGV1.DataSource = Me.BS_Material
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Location = New System.Drawing.Point(201, 6)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowTemplate.Height = 23
        Me.DGV1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV1.Size = New System.Drawing.Size(633, 476)
        Me.DGV1.TabIndex = 1
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameDataGridViewTextBoxColumn.Width = 130
        '
        'PartDataGridViewTextBoxColumn
        '
        Me.PartDataGridViewTextBoxColumn.DataPropertyName = "part"
        Me.PartDataGridViewTextBoxColumn.HeaderText = "破位"
        Me.PartDataGridViewTextBoxColumn.Name = "PartDataGridViewTextBoxColumn"
        Me.PartDataGridViewTextBoxColumn.ReadOnly = True
        Me.PartDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PartDataGridViewTextBoxColumn.Width = 50
        '
        'SourceDataGridViewTextBoxColumn
        '
        Me.SourceDataGridViewTextBoxColumn.DataPropertyName = "source"
        Me.SourceDataGridViewTextBoxColumn.HeaderText = "出处"
        Me.SourceDataGridViewTextBoxColumn.Name = "SourceDataGridViewTextBoxColumn"
        Me.SourceDataGridViewTextBoxColumn.ReadOnly = True
        Me.SourceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SourceDataGridViewTextBoxColumn.Width = 320
        '
        'Column1
        '
        Me.Column1.HeaderText = "可制作的珠子"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 110
        '
        'BS_Material
        '
        Me.BS_Material.DataMember = "material"
        Me.BS_Material.DataSource = Me.MhotDataSet
        '
        'MhotDataSet
        '
        Me.MhotDataSet.DataSetName = "mhotDataSet"
        Me.MhotDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_materialName
        '
        Me.T_materialName.Location = New System.Drawing.Point(87, 35)
        Me.T_materialName.Name = "T_materialName"
        Me.T_materialName.Size = New System.Drawing.Size(100, 21)
        Me.T_materialName.TabIndex = 3
        '
        'RB_monsterName
        '
        Me.RB_monsterName.AutoSize = True
        Me.RB_monsterName.Checked = True
        Me.RB_monsterName.Location = New System.Drawing.Point(10, 7)
        Me.RB_monsterName.Name = "RB_monsterName"
        Me.RB_monsterName.Size = New System.Drawing.Size(71, 16)
        Me.RB_monsterName.TabIndex = 4
        Me.RB_monsterName.TabStop = True
        Me.RB_monsterName.Text = "怪物名称"
        Me.RB_monsterName.UseVisualStyleBackColor = True
        '
        'RB_materialName
        '
        Me.RB_materialName.AutoSize = True
        Me.RB_materialName.Location = New System.Drawing.Point(10, 36)
        Me.RB_materialName.Name = "RB_materialName"
        Me.RB_materialName.Size = New System.Drawing.Size(71, 16)
        Me.RB_materialName.TabIndex = 4
        Me.RB_materialName.Text = "素材名称"
        Me.RB_materialName.UseVisualStyleBackColor = True
        '
        'CB_monsterName
        '
        Me.CB_monsterName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_monsterName.FormattingEnabled = True
        Me.CB_monsterName.Items.AddRange(New Object() {"河狸兽", "蓝速龙王", "大野猪王", "大怪鸟", "黄速龙王", "鬼狩蛛", "沙狸兽", "毒怪鸟", "桃毛兽王", "沙雷鸟", "沙龙王", "大名盾蟹", "红速龙王", "青怪鸟", "电龙", "岩龙", "眠鸟", "金毛兽王", "骇狩蛛", "紫毒鸟", "将军镰蟹", "雪狮子王", "星龙", "白速龙王", "冰雷鸟", "红电龙", "尾晶蝎", "银眠鸟", "一角龙", "祸星龙", "黑狼鸟", "雌火龙", "战鬼河狸兽", "晶岩龙", "剑豪镰蟹", "独耳黑狼鸟", "断刃一角龙", "烈焰女王", "吞渊龙", "砦蟹", "雄火龙", "轰龙", "红莲砦蟹", "铠岩砦蟹", "剑极狼", "水龙", "角龙", "电甲虫", "樱火龙", "苍火龙", "砂岩龙", "铠龙", "金眠鸟", "灰晶蝎", "钢龙", "荒厄龙"})
        Me.CB_monsterName.Location = New System.Drawing.Point(87, 6)
        Me.CB_monsterName.Name = "CB_monsterName"
        Me.CB_monsterName.Size = New System.Drawing.Size(100, 20)
        Me.CB_monsterName.TabIndex = 5
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "* 支持简拼搜索和模糊搜索。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "* 要求破位的素材皆为绑定素材。"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(848, 514)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CB_monsterName)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DGV1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.T_materialName)
        Me.TabPage1.Controls.Add(Me.RB_monsterName)
        Me.TabPage1.Controls.Add(Me.RB_materialName)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(840, 488)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "素材查询"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.T_skill)
        Me.TabPage2.Controls.Add(Me.DGV2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(840, 488)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "护石上限查询"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 12)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "* 支持简拼搜索和模糊搜索。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 12)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "技能名搜索"
        '
        'T_skill
        '
        Me.T_skill.Location = New System.Drawing.Point(95, 16)
        Me.T_skill.Name = "T_skill"
        Me.T_skill.Size = New System.Drawing.Size(111, 21)
        Me.T_skill.TabIndex = 26
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToResizeColumns = False
        Me.DGV2.AllowUserToResizeRows = False
        Me.DGV2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV2.AutoGenerateColumns = False
        Me.DGV2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV2.ColumnHeadersHeight = 20
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mname, Me.fullname, Me.hh1, Me.hh2, Me.hh3, Me.hh4, Me.hh5, Me.H6DataGridViewTextBoxColumn})
        Me.DGV2.DataSource = Me.BS_Skill
        Me.DGV2.EnableHeadersVisualStyles = False
        Me.DGV2.Location = New System.Drawing.Point(229, 6)
        Me.DGV2.MultiSelect = False
        Me.DGV2.Name = "DGV2"
        Me.DGV2.ReadOnly = True
        Me.DGV2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV2.RowHeadersVisible = False
        Me.DGV2.RowTemplate.Height = 23
        Me.DGV2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV2.Size = New System.Drawing.Size(605, 476)
        Me.DGV2.TabIndex = 2
        '
        'mname
        '
        Me.mname.DataPropertyName = "name"
        Me.mname.HeaderText = "名称"
        Me.mname.Name = "mname"
        Me.mname.ReadOnly = True
        Me.mname.Width = 50
        '
        'fullname
        '
        Me.fullname.DataPropertyName = "fullname"
        Me.fullname.HeaderText = "全称"
        Me.fullname.Name = "fullname"
        Me.fullname.ReadOnly = True
        Me.fullname.Width = 140
        '
        'hh1
        '
        Me.hh1.DataPropertyName = "h1"
        Me.hh1.HeaderText = "士兵"
        Me.hh1.Name = "hh1"
        Me.hh1.ReadOnly = True
        Me.hh1.Width = 50
        '
        'hh2
        '
        Me.hh2.DataPropertyName = "h2"
        Me.hh2.HeaderText = "斗士"
        Me.hh2.Name = "hh2"
        Me.hh2.ReadOnly = True
        Me.hh2.Width = 50
        '
        'hh3
        '
        Me.hh3.DataPropertyName = "h3"
        Me.hh3.HeaderText = "骑士"
        Me.hh3.Name = "hh3"
        Me.hh3.ReadOnly = True
        Me.hh3.Width = 50
        '
        'hh4
        '
        Me.hh4.DataPropertyName = "h4"
        Me.hh4.HeaderText = "女王"
        Me.hh4.Name = "hh4"
        Me.hh4.ReadOnly = True
        Me.hh4.Width = 50
        '
        'hh5
        '
        Me.hh5.DataPropertyName = "h5"
        Me.hh5.HeaderText = "龙"
        Me.hh5.Name = "hh5"
        Me.hh5.ReadOnly = True
        Me.hh5.Width = 50
        '
        'H6DataGridViewTextBoxColumn
        '
        Me.H6DataGridViewTextBoxColumn.DataPropertyName = "h6"
        Me.H6DataGridViewTextBoxColumn.HeaderText = "英雄"
        Me.H6DataGridViewTextBoxColumn.Name = "H6DataGridViewTextBoxColumn"
        Me.H6DataGridViewTextBoxColumn.ReadOnly = True
        '
        'BS_Skill
        '
        Me.BS_Skill.DataMember = "skill"
        Me.BS_Skill.DataSource = Me.MhotDataSet
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.LB_weak2)
        Me.TabPage3.Controls.Add(Me.DGV_Weak2)
        Me.TabPage3.Controls.Add(Me.DGV_Weak)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(840, 488)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "怪物肉质查询"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(143, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(231, 14)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "肉质对比：× < △ < ○ < ◎ < ★"
        '
        'LB_weak2
        '
        Me.LB_weak2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_weak2.DataSource = Me.BS_Weak2
        Me.LB_weak2.DisplayMember = "name"
        Me.LB_weak2.FormattingEnabled = True
        Me.LB_weak2.ItemHeight = 12
        Me.LB_weak2.Location = New System.Drawing.Point(6, 6)
        Me.LB_weak2.Name = "LB_weak2"
        Me.LB_weak2.Size = New System.Drawing.Size(131, 472)
        Me.LB_weak2.TabIndex = 11
        Me.LB_weak2.ValueMember = "ID"
        '
        'BS_Weak2
        '
        Me.BS_Weak2.DataMember = "weak2"
        Me.BS_Weak2.DataSource = Me.MhotDataSet
        '
        'DGV_Weak2
        '
        Me.DGV_Weak2.AllowUserToAddRows = False
        Me.DGV_Weak2.AllowUserToDeleteRows = False
        Me.DGV_Weak2.AllowUserToResizeColumns = False
        Me.DGV_Weak2.AllowUserToResizeRows = False
        Me.DGV_Weak2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_Weak2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Weak2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_Weak2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Weak2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Weak2.ColumnHeadersHeight = 20
        Me.DGV_Weak2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Weak2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.气绝, Me.毒, Me.麻, Me.眠, Me.落穴, Me.麻痹, Me.闪光, Me.音爆, Me.dis})
        Me.DGV_Weak2.Enabled = False
        Me.DGV_Weak2.EnableHeadersVisualStyles = False
        Me.DGV_Weak2.Location = New System.Drawing.Point(143, 6)
        Me.DGV_Weak2.MultiSelect = False
        Me.DGV_Weak2.Name = "DGV_Weak2"
        Me.DGV_Weak2.ReadOnly = True
        Me.DGV_Weak2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_Weak2.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DGV_Weak2.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Weak2.RowTemplate.Height = 23
        Me.DGV_Weak2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Weak2.Size = New System.Drawing.Size(503, 44)
        Me.DGV_Weak2.TabIndex = 10
        '
        '气绝
        '
        Me.气绝.DataPropertyName = "气绝"
        Me.气绝.HeaderText = "气绝"
        Me.气绝.Name = "气绝"
        Me.气绝.ReadOnly = True
        Me.气绝.Width = 40
        '
        '毒
        '
        Me.毒.DataPropertyName = "毒"
        Me.毒.HeaderText = "毒"
        Me.毒.Name = "毒"
        Me.毒.ReadOnly = True
        Me.毒.Width = 40
        '
        '麻
        '
        Me.麻.DataPropertyName = "麻"
        Me.麻.HeaderText = "麻"
        Me.麻.Name = "麻"
        Me.麻.ReadOnly = True
        Me.麻.Width = 40
        '
        '眠
        '
        Me.眠.DataPropertyName = "眠"
        Me.眠.HeaderText = "眠"
        Me.眠.Name = "眠"
        Me.眠.ReadOnly = True
        Me.眠.Width = 40
        '
        '落穴
        '
        Me.落穴.DataPropertyName = "落穴"
        Me.落穴.HeaderText = "落穴"
        Me.落穴.Name = "落穴"
        Me.落穴.ReadOnly = True
        Me.落穴.Width = 40
        '
        '麻痹
        '
        Me.麻痹.DataPropertyName = "麻痹"
        Me.麻痹.HeaderText = "麻痹"
        Me.麻痹.Name = "麻痹"
        Me.麻痹.ReadOnly = True
        Me.麻痹.Width = 40
        '
        '闪光
        '
        Me.闪光.DataPropertyName = "闪光"
        Me.闪光.HeaderText = "闪光"
        Me.闪光.Name = "闪光"
        Me.闪光.ReadOnly = True
        Me.闪光.Width = 40
        '
        '音爆
        '
        Me.音爆.DataPropertyName = "音爆"
        Me.音爆.HeaderText = "音爆"
        Me.音爆.Name = "音爆"
        Me.音爆.ReadOnly = True
        Me.音爆.Width = 40
        '
        'dis
        '
        Me.dis.DataPropertyName = "dis"
        Me.dis.HeaderText = "备注"
        Me.dis.Name = "dis"
        Me.dis.ReadOnly = True
        Me.dis.Width = 180
        '
        'DGV_Weak
        '
        Me.DGV_Weak.AllowUserToAddRows = False
        Me.DGV_Weak.AllowUserToDeleteRows = False
        Me.DGV_Weak.AllowUserToResizeColumns = False
        Me.DGV_Weak.AllowUserToResizeRows = False
        Me.DGV_Weak.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGV_Weak.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_Weak.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Weak.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_Weak.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Weak.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_Weak.ColumnHeadersHeight = 20
        Me.DGV_Weak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Weak.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.part, Me.斩, Me.打, Me.弹, Me.火, Me.水, Me.雷, Me.冰, Me.龙})
        Me.DGV_Weak.EnableHeadersVisualStyles = False
        Me.DGV_Weak.Location = New System.Drawing.Point(143, 56)
        Me.DGV_Weak.MultiSelect = False
        Me.DGV_Weak.Name = "DGV_Weak"
        Me.DGV_Weak.ReadOnly = True
        Me.DGV_Weak.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_Weak.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DGV_Weak.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Weak.RowTemplate.Height = 23
        Me.DGV_Weak.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Weak.Size = New System.Drawing.Size(503, 396)
        Me.DGV_Weak.TabIndex = 9
        '
        'part
        '
        Me.part.DataPropertyName = "part"
        Me.part.HeaderText = "部位"
        Me.part.Name = "part"
        Me.part.ReadOnly = True
        '
        '斩
        '
        Me.斩.DataPropertyName = "斩"
        Me.斩.HeaderText = "斩"
        Me.斩.Name = "斩"
        Me.斩.ReadOnly = True
        Me.斩.Width = 50
        '
        '打
        '
        Me.打.DataPropertyName = "打"
        Me.打.HeaderText = "打"
        Me.打.Name = "打"
        Me.打.ReadOnly = True
        Me.打.Width = 50
        '
        '弹
        '
        Me.弹.DataPropertyName = "弹"
        Me.弹.HeaderText = "弹"
        Me.弹.Name = "弹"
        Me.弹.ReadOnly = True
        Me.弹.Width = 50
        '
        '火
        '
        Me.火.DataPropertyName = "火"
        Me.火.HeaderText = "火"
        Me.火.Name = "火"
        Me.火.ReadOnly = True
        Me.火.Width = 50
        '
        '水
        '
        Me.水.DataPropertyName = "水"
        Me.水.HeaderText = "水"
        Me.水.Name = "水"
        Me.水.ReadOnly = True
        Me.水.Width = 50
        '
        '雷
        '
        Me.雷.DataPropertyName = "雷"
        Me.雷.HeaderText = "雷"
        Me.雷.Name = "雷"
        Me.雷.ReadOnly = True
        Me.雷.Width = 50
        '
        '冰
        '
        Me.冰.DataPropertyName = "冰"
        Me.冰.HeaderText = "冰"
        Me.冰.Name = "冰"
        Me.冰.ReadOnly = True
        Me.冰.Width = 50
        '
        '龙
        '
        Me.龙.DataPropertyName = "龙"
        Me.龙.HeaderText = "龙"
        Me.龙.Name = "龙"
        Me.龙.ReadOnly = True
        Me.龙.Width = 50
        '
        'bs_Weak
        '
        Me.bs_Weak.DataMember = "weak"
        Me.bs_Weak.DataSource = Me.MhotDataSet
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'WeakTableAdapter
        '
        Me.WeakTableAdapter.ClearBeforeFill = True
        '
        'Weak2TableAdapter
        '
        Me.Weak2TableAdapter.ClearBeforeFill = True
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
        'F_search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 535)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_search"
        Me.Text = "MHOTOOL 查询"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Material, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Skill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.BS_Weak2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Weak2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Weak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_Weak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_ball, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents T_materialName As System.Windows.Forms.TextBox
    Friend WithEvents RB_monsterName As System.Windows.Forms.RadioButton
    Friend WithEvents RB_materialName As System.Windows.Forms.RadioButton
    Friend WithEvents CB_monsterName As System.Windows.Forms.ComboBox
    Friend WithEvents MhotDataSet As mhoTool.mhotDataSet
    Friend WithEvents BS_Material As System.Windows.Forms.BindingSource
    Friend WithEvents MaterialTableAdapter As mhoTool.mhotDataSetTableAdapters.materialTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents BS_Skill As System.Windows.Forms.BindingSource
    Friend WithEvents SkillTableAdapter As mhoTool.mhotDataSetTableAdapters.skillTableAdapter
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_skill As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents bs_Weak As System.Windows.Forms.BindingSource
    Friend WithEvents WeakTableAdapter As mhoTool.mhotDataSetTableAdapters.weakTableAdapter
    Friend WithEvents BS_Weak2 As System.Windows.Forms.BindingSource
    Friend WithEvents Weak2TableAdapter As mhoTool.mhotDataSetTableAdapters.weak2TableAdapter
    Friend WithEvents DGV_Weak2 As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_Weak As System.Windows.Forms.DataGridView
    Friend WithEvents LB_weak2 As System.Windows.Forms.ListBox
    Friend WithEvents part As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 斩 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 打 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 弹 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 火 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 水 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 雷 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 冰 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 龙 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 气绝 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 毒 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 麻 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 眠 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 落穴 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 麻痹 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 闪光 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 音爆 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BS_ball As System.Windows.Forms.BindingSource
    Friend WithEvents BallTableAdapter As mhoTool.mhotDataSetTableAdapters.ballTableAdapter
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fullname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hh1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hh2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hh3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hh4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hh5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
