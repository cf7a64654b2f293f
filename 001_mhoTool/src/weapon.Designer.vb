<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class weapon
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(weapon))
        Me.CB_type = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BS_weapon = New System.Windows.Forms.BindingSource(Me.components)
        Me.MhotDataSet = New mhoTool.mhotDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WeaponTableAdapter = New mhoTool.mhotDataSetTableAdapters.weaponTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.P_cq = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L_cq2 = New System.Windows.Forms.Label()
        Me.L_cq1 = New System.Windows.Forms.Label()
        Me.P_zw = New System.Windows.Forms.Panel()
        Me.PB_zw = New System.Windows.Forms.PictureBox()
        Me.L_zw = New System.Windows.Forms.Label()
        Me.P_xl = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.PB4 = New System.Windows.Forms.PictureBox()
        Me.PB5 = New System.Windows.Forms.PictureBox()
        Me.PB6 = New System.Windows.Forms.PictureBox()
        Me.PB7 = New System.Windows.Forms.PictureBox()
        Me.PB8 = New System.Windows.Forms.PictureBox()
        Me.PB9 = New System.Windows.Forms.PictureBox()
        Me.PB10 = New System.Windows.Forms.PictureBox()
        Me.PB11 = New System.Windows.Forms.PictureBox()
        Me.PB12 = New System.Windows.Forms.PictureBox()
        Me.PB13 = New System.Windows.Forms.PictureBox()
        Me.PB14 = New System.Windows.Forms.PictureBox()
        Me.PB15 = New System.Windows.Forms.PictureBox()
        Me.L_xl1 = New System.Windows.Forms.Label()
        Me.L_xl5 = New System.Windows.Forms.Label()
        Me.L_xl2 = New System.Windows.Forms.Label()
        Me.L_xl4 = New System.Windows.Forms.Label()
        Me.L_xl3 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.P_gong = New System.Windows.Forms.Panel()
        Me.DGV_gong = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_gp = New System.Windows.Forms.Label()
        Me.L_tg = New System.Windows.Forms.Label()
        Me.L_hx = New System.Windows.Forms.Label()
        Me.L_gj = New System.Windows.Forms.Label()
        Me.P_nu = New System.Windows.Forms.Panel()
        Me.DGV_nu = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_ztSpeed = New System.Windows.Forms.Label()
        Me.L_sx = New System.Windows.Forms.Label()
        Me.L_userlv = New System.Windows.Forms.Label()
        Me.L_lv = New System.Windows.Forms.Label()
        Me.L_type = New System.Windows.Forms.Label()
        Me.L_name = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TV1 = New System.Windows.Forms.TreeView()
        Me.BS_xl = New System.Windows.Forms.BindingSource(Me.components)
        Me.RhythmTableAdapter = New mhoTool.mhotDataSetTableAdapters.rhythmTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DGV_ps = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_dz = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BS_material = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaterialTableAdapter = New mhoTool.mhotDataSetTableAdapters.materialTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_zw = New System.Windows.Forms.CheckBox()
        CType(Me.BS_weapon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.P_cq.SuspendLayout()
        Me.P_zw.SuspendLayout()
        CType(Me.PB_zw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_xl.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_gong.SuspendLayout()
        CType(Me.DGV_gong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_nu.SuspendLayout()
        CType(Me.DGV_nu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_xl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGV_ps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_dz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CB_type
        '
        Me.CB_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type.FormattingEnabled = True
        Me.CB_type.Items.AddRange(New Object() {"片手", "大剑", "太刀", "锤", "双刀", "弩", "弓", "狩猎笛", "铳枪", "长枪"})
        Me.CB_type.Location = New System.Drawing.Point(72, 16)
        Me.CB_type.Name = "CB_type"
        Me.CB_type.Size = New System.Drawing.Size(101, 20)
        Me.CB_type.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(13, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "武器类型"
        '
        'BS_weapon
        '
        Me.BS_weapon.DataMember = "weapon"
        Me.BS_weapon.DataSource = Me.MhotDataSet
        '
        'MhotDataSet
        '
        Me.MhotDataSet.DataSetName = "mhotDataSet"
        Me.MhotDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(13, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "武器列表"
        '
        'WeaponTableAdapter
        '
        Me.WeaponTableAdapter.ClearBeforeFill = true
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.P_cq)
        Me.GroupBox1.Controls.Add(Me.P_zw)
        Me.GroupBox1.Controls.Add(Me.P_xl)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.P_gong)
        Me.GroupBox1.Controls.Add(Me.L_tg)
        Me.GroupBox1.Controls.Add(Me.L_hx)
        Me.GroupBox1.Controls.Add(Me.L_gj)
        Me.GroupBox1.Controls.Add(Me.P_nu)
        Me.GroupBox1.Controls.Add(Me.L_sx)
        Me.GroupBox1.Controls.Add(Me.L_userlv)
        Me.GroupBox1.Controls.Add(Me.L_lv)
        Me.GroupBox1.Controls.Add(Me.L_type)
        Me.GroupBox1.Controls.Add(Me.L_name)
        Me.GroupBox1.Location = New System.Drawing.Point(369, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(302, 574)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = false
        '
        'P_cq
        '
        Me.P_cq.Controls.Add(Me.Label5)
        Me.P_cq.Controls.Add(Me.L_cq2)
        Me.P_cq.Controls.Add(Me.L_cq1)
        Me.P_cq.Location = New System.Drawing.Point(13, 267)
        Me.P_cq.Name = "P_cq"
        Me.P_cq.Size = New System.Drawing.Size(200, 100)
        Me.P_cq.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("宋体", 11!)
        Me.Label5.ForeColor = System.Drawing.Color.LightGray
        Me.Label5.Location = New System.Drawing.Point(8, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "[炮击属性]"
        '
        'L_cq2
        '
        Me.L_cq2.AutoSize = true
        Me.L_cq2.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_cq2.Location = New System.Drawing.Point(9, 47)
        Me.L_cq2.Name = "L_cq2"
        Me.L_cq2.Size = New System.Drawing.Size(82, 15)
        Me.L_cq2.TabIndex = 1
        Me.L_cq2.Text = "炮击等级："
        '
        'L_cq1
        '
        Me.L_cq1.AutoSize = true
        Me.L_cq1.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_cq1.Location = New System.Drawing.Point(9, 25)
        Me.L_cq1.Name = "L_cq1"
        Me.L_cq1.Size = New System.Drawing.Size(82, 15)
        Me.L_cq1.TabIndex = 1
        Me.L_cq1.Text = "炮击类型："
        '
        'P_zw
        '
        Me.P_zw.Controls.Add(Me.PB_zw)
        Me.P_zw.Controls.Add(Me.L_zw)
        Me.P_zw.Location = New System.Drawing.Point(18, 235)
        Me.P_zw.Name = "P_zw"
        Me.P_zw.Size = New System.Drawing.Size(275, 31)
        Me.P_zw.TabIndex = 20
        '
        'PB_zw
        '
        Me.PB_zw.BackColor = System.Drawing.Color.Silver
        Me.PB_zw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_zw.Location = New System.Drawing.Point(68, 9)
        Me.PB_zw.Name = "PB_zw"
        Me.PB_zw.Size = New System.Drawing.Size(200, 8)
        Me.PB_zw.TabIndex = 2
        Me.PB_zw.TabStop = false
        '
        'L_zw
        '
        Me.L_zw.AutoSize = true
        Me.L_zw.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_zw.Location = New System.Drawing.Point(5, 5)
        Me.L_zw.Name = "L_zw"
        Me.L_zw.Size = New System.Drawing.Size(37, 15)
        Me.L_zw.TabIndex = 1
        Me.L_zw.Text = "斩味"
        '
        'P_xl
        '
        Me.P_xl.Controls.Add(Me.Label3)
        Me.P_xl.Controls.Add(Me.TableLayoutPanel1)
        Me.P_xl.Controls.Add(Me.L_xl1)
        Me.P_xl.Controls.Add(Me.L_xl5)
        Me.P_xl.Controls.Add(Me.L_xl2)
        Me.P_xl.Controls.Add(Me.L_xl4)
        Me.P_xl.Controls.Add(Me.L_xl3)
        Me.P_xl.Location = New System.Drawing.Point(20, 268)
        Me.P_xl.Name = "P_xl"
        Me.P_xl.Size = New System.Drawing.Size(272, 139)
        Me.P_xl.TabIndex = 21
        Me.P_xl.Visible = false
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("宋体", 11!)
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "旋律效果"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.PB1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PB2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PB3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PB4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PB5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PB6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PB7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PB8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PB9, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PB10, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PB11, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PB12, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PB13, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PB14, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PB15, 2, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 21)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(64, 102)
        Me.TableLayoutPanel1.TabIndex = 20
        '
        'PB1
        '
        Me.PB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB1.Image = My.Resources.Resources.blue
        Me.PB1.Location = New System.Drawing.Point(0, 0)
        Me.PB1.Margin = New System.Windows.Forms.Padding(0)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(21, 20)
        Me.PB1.TabIndex = 0
        Me.PB1.TabStop = false
        '
        'PB2
        '
        Me.PB2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB2.Location = New System.Drawing.Point(21, 0)
        Me.PB2.Margin = New System.Windows.Forms.Padding(0)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(21, 20)
        Me.PB2.TabIndex = 0
        Me.PB2.TabStop = false
        '
        'PB3
        '
        Me.PB3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB3.Location = New System.Drawing.Point(42, 0)
        Me.PB3.Margin = New System.Windows.Forms.Padding(0)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(22, 20)
        Me.PB3.TabIndex = 0
        Me.PB3.TabStop = false
        '
        'PB4
        '
        Me.PB4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB4.Location = New System.Drawing.Point(0, 20)
        Me.PB4.Margin = New System.Windows.Forms.Padding(0)
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(21, 20)
        Me.PB4.TabIndex = 0
        Me.PB4.TabStop = false
        '
        'PB5
        '
        Me.PB5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB5.Location = New System.Drawing.Point(21, 20)
        Me.PB5.Margin = New System.Windows.Forms.Padding(0)
        Me.PB5.Name = "PB5"
        Me.PB5.Size = New System.Drawing.Size(21, 20)
        Me.PB5.TabIndex = 0
        Me.PB5.TabStop = false
        '
        'PB6
        '
        Me.PB6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB6.Location = New System.Drawing.Point(42, 20)
        Me.PB6.Margin = New System.Windows.Forms.Padding(0)
        Me.PB6.Name = "PB6"
        Me.PB6.Size = New System.Drawing.Size(22, 20)
        Me.PB6.TabIndex = 0
        Me.PB6.TabStop = false
        '
        'PB7
        '
        Me.PB7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB7.Location = New System.Drawing.Point(0, 40)
        Me.PB7.Margin = New System.Windows.Forms.Padding(0)
        Me.PB7.Name = "PB7"
        Me.PB7.Size = New System.Drawing.Size(21, 20)
        Me.PB7.TabIndex = 0
        Me.PB7.TabStop = false
        '
        'PB8
        '
        Me.PB8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB8.Location = New System.Drawing.Point(21, 40)
        Me.PB8.Margin = New System.Windows.Forms.Padding(0)
        Me.PB8.Name = "PB8"
        Me.PB8.Size = New System.Drawing.Size(21, 20)
        Me.PB8.TabIndex = 0
        Me.PB8.TabStop = false
        '
        'PB9
        '
        Me.PB9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB9.Location = New System.Drawing.Point(42, 40)
        Me.PB9.Margin = New System.Windows.Forms.Padding(0)
        Me.PB9.Name = "PB9"
        Me.PB9.Size = New System.Drawing.Size(22, 20)
        Me.PB9.TabIndex = 0
        Me.PB9.TabStop = false
        '
        'PB10
        '
        Me.PB10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB10.Location = New System.Drawing.Point(0, 60)
        Me.PB10.Margin = New System.Windows.Forms.Padding(0)
        Me.PB10.Name = "PB10"
        Me.PB10.Size = New System.Drawing.Size(21, 20)
        Me.PB10.TabIndex = 0
        Me.PB10.TabStop = false
        '
        'PB11
        '
        Me.PB11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB11.Location = New System.Drawing.Point(21, 60)
        Me.PB11.Margin = New System.Windows.Forms.Padding(0)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(21, 20)
        Me.PB11.TabIndex = 0
        Me.PB11.TabStop = false
        '
        'PB12
        '
        Me.PB12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB12.Location = New System.Drawing.Point(42, 60)
        Me.PB12.Margin = New System.Windows.Forms.Padding(0)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(22, 20)
        Me.PB12.TabIndex = 0
        Me.PB12.TabStop = false
        '
        'PB13
        '
        Me.PB13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB13.Location = New System.Drawing.Point(0, 80)
        Me.PB13.Margin = New System.Windows.Forms.Padding(0)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(21, 22)
        Me.PB13.TabIndex = 0
        Me.PB13.TabStop = false
        '
        'PB14
        '
        Me.PB14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB14.Location = New System.Drawing.Point(21, 80)
        Me.PB14.Margin = New System.Windows.Forms.Padding(0)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(21, 22)
        Me.PB14.TabIndex = 0
        Me.PB14.TabStop = false
        '
        'PB15
        '
        Me.PB15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.PB15.Location = New System.Drawing.Point(42, 80)
        Me.PB15.Margin = New System.Windows.Forms.Padding(0)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(22, 22)
        Me.PB15.TabIndex = 0
        Me.PB15.TabStop = false
        '
        'L_xl1
        '
        Me.L_xl1.AutoSize = true
        Me.L_xl1.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_xl1.Location = New System.Drawing.Point(73, 21)
        Me.L_xl1.Name = "L_xl1"
        Me.L_xl1.Size = New System.Drawing.Size(67, 15)
        Me.L_xl1.TabIndex = 1
        Me.L_xl1.Text = "旋律效果"
        '
        'L_xl5
        '
        Me.L_xl5.AutoSize = true
        Me.L_xl5.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_xl5.Location = New System.Drawing.Point(73, 103)
        Me.L_xl5.Name = "L_xl5"
        Me.L_xl5.Size = New System.Drawing.Size(67, 15)
        Me.L_xl5.TabIndex = 1
        Me.L_xl5.Text = "旋律效果"
        '
        'L_xl2
        '
        Me.L_xl2.AutoSize = true
        Me.L_xl2.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_xl2.Location = New System.Drawing.Point(73, 41)
        Me.L_xl2.Name = "L_xl2"
        Me.L_xl2.Size = New System.Drawing.Size(67, 15)
        Me.L_xl2.TabIndex = 1
        Me.L_xl2.Text = "旋律效果"
        '
        'L_xl4
        '
        Me.L_xl4.AutoSize = true
        Me.L_xl4.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_xl4.Location = New System.Drawing.Point(73, 81)
        Me.L_xl4.Name = "L_xl4"
        Me.L_xl4.Size = New System.Drawing.Size(67, 15)
        Me.L_xl4.TabIndex = 1
        Me.L_xl4.Text = "旋律效果"
        '
        'L_xl3
        '
        Me.L_xl3.AutoSize = true
        Me.L_xl3.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_xl3.Location = New System.Drawing.Point(73, 61)
        Me.L_xl3.Name = "L_xl3"
        Me.L_xl3.Size = New System.Drawing.Size(67, 15)
        Me.L_xl3.TabIndex = 1
        Me.L_xl3.Text = "旋律效果"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Silver
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(1, 222)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(293, 2)
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = false
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(2, 123)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(293, 2)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = false
        '
        'P_gong
        '
        Me.P_gong.Controls.Add(Me.DGV_gong)
        Me.P_gong.Controls.Add(Me.L_gp)
        Me.P_gong.Location = New System.Drawing.Point(7, 230)
        Me.P_gong.Name = "P_gong"
        Me.P_gong.Size = New System.Drawing.Size(289, 321)
        Me.P_gong.TabIndex = 17
        Me.P_gong.Visible = false
        '
        'DGV_gong
        '
        Me.DGV_gong.AllowUserToAddRows = false
        Me.DGV_gong.AllowUserToDeleteRows = false
        Me.DGV_gong.AllowUserToResizeColumns = false
        Me.DGV_gong.AllowUserToResizeRows = false
        Me.DGV_gong.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_gong.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_gong.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_gong.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_gong.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_gong.ColumnHeadersHeight = 20
        Me.DGV_gong.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_gong.ColumnHeadersVisible = false
        Me.DGV_gong.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DGV_gong.Enabled = false
        Me.DGV_gong.EnableHeadersVisualStyles = false
        Me.DGV_gong.GridColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_gong.Location = New System.Drawing.Point(3, 21)
        Me.DGV_gong.MultiSelect = false
        Me.DGV_gong.Name = "DGV_gong"
        Me.DGV_gong.ReadOnly = true
        Me.DGV_gong.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_gong.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_gong.RowHeadersVisible = false
        Me.DGV_gong.RowHeadersWidth = 40
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.DGV_gong.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_gong.RowTemplate.Height = 23
        Me.DGV_gong.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_gong.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_gong.Size = New System.Drawing.Size(302, 328)
        Me.DGV_gong.TabIndex = 15
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "蓄力等级"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "攻击类型"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = true
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'L_gp
        '
        Me.L_gp.AutoSize = true
        Me.L_gp.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_gp.Location = New System.Drawing.Point(3, 3)
        Me.L_gp.Name = "L_gp"
        Me.L_gp.Size = New System.Drawing.Size(128, 15)
        Me.L_gp.TabIndex = 1
        Me.L_gp.Text = "满槽弓瓶用量：10"
        '
        'L_tg
        '
        Me.L_tg.AutoSize = true
        Me.L_tg.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_tg.Location = New System.Drawing.Point(24, 198)
        Me.L_tg.Name = "L_tg"
        Me.L_tg.Size = New System.Drawing.Size(39, 15)
        Me.L_tg.TabIndex = 1
        Me.L_tg.Text = "    "
        '
        'L_hx
        '
        Me.L_hx.AutoSize = true
        Me.L_hx.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_hx.Location = New System.Drawing.Point(24, 176)
        Me.L_hx.Name = "L_hx"
        Me.L_hx.Size = New System.Drawing.Size(82, 15)
        Me.L_hx.TabIndex = 1
        Me.L_hx.Text = "会心等级："
        '
        'L_gj
        '
        Me.L_gj.AutoSize = true
        Me.L_gj.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_gj.Location = New System.Drawing.Point(24, 152)
        Me.L_gj.Name = "L_gj"
        Me.L_gj.Size = New System.Drawing.Size(67, 15)
        Me.L_gj.TabIndex = 1
        Me.L_gj.Text = "攻击力："
        '
        'P_nu
        '
        Me.P_nu.Controls.Add(Me.DGV_nu)
        Me.P_nu.Controls.Add(Me.L_ztSpeed)
        Me.P_nu.Location = New System.Drawing.Point(7, 230)
        Me.P_nu.Name = "P_nu"
        Me.P_nu.Size = New System.Drawing.Size(289, 266)
        Me.P_nu.TabIndex = 16
        Me.P_nu.Visible = false
        '
        'DGV_nu
        '
        Me.DGV_nu.AllowUserToAddRows = false
        Me.DGV_nu.AllowUserToDeleteRows = false
        Me.DGV_nu.AllowUserToResizeColumns = false
        Me.DGV_nu.AllowUserToResizeRows = false
        Me.DGV_nu.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_nu.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_nu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_nu.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_nu.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_nu.ColumnHeadersHeight = 22
        Me.DGV_nu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_nu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1, Me.DataGridViewTextBoxColumn5})
        Me.DGV_nu.Enabled = false
        Me.DGV_nu.EnableHeadersVisualStyles = false
        Me.DGV_nu.GridColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_nu.Location = New System.Drawing.Point(3, 21)
        Me.DGV_nu.MultiSelect = false
        Me.DGV_nu.Name = "DGV_nu"
        Me.DGV_nu.ReadOnly = true
        Me.DGV_nu.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_nu.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGV_nu.RowHeadersVisible = false
        Me.DGV_nu.RowHeadersWidth = 40
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.DGV_nu.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_nu.RowTemplate.Height = 23
        Me.DGV_nu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_nu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_nu.Size = New System.Drawing.Size(302, 234)
        Me.DGV_nu.TabIndex = 15
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "基本弹药"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = true
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "装填数"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = true
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'Column1
        '
        Me.Column1.HeaderText = "类型"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = true
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "后坐"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = true
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 55
        '
        'L_ztSpeed
        '
        Me.L_ztSpeed.AutoSize = true
        Me.L_ztSpeed.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_ztSpeed.Location = New System.Drawing.Point(3, 3)
        Me.L_ztSpeed.Name = "L_ztSpeed"
        Me.L_ztSpeed.Size = New System.Drawing.Size(97, 15)
        Me.L_ztSpeed.TabIndex = 1
        Me.L_ztSpeed.Text = "装填速度：快"
        '
        'L_sx
        '
        Me.L_sx.AutoSize = true
        Me.L_sx.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_sx.ForeColor = System.Drawing.Color.LightGray
        Me.L_sx.Location = New System.Drawing.Point(24, 128)
        Me.L_sx.Name = "L_sx"
        Me.L_sx.Size = New System.Drawing.Size(37, 15)
        Me.L_sx.TabIndex = 1
        Me.L_sx.Text = "属性"
        '
        'L_userlv
        '
        Me.L_userlv.AutoSize = true
        Me.L_userlv.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_userlv.Location = New System.Drawing.Point(24, 104)
        Me.L_userlv.Name = "L_userlv"
        Me.L_userlv.Size = New System.Drawing.Size(90, 15)
        Me.L_userlv.TabIndex = 1
        Me.L_userlv.Text = "角色等级：1"
        '
        'L_lv
        '
        Me.L_lv.AutoSize = true
        Me.L_lv.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_lv.Location = New System.Drawing.Point(24, 82)
        Me.L_lv.Name = "L_lv"
        Me.L_lv.Size = New System.Drawing.Size(98, 15)
        Me.L_lv.TabIndex = 1
        Me.L_lv.Text = "武器等级：10"
        '
        'L_type
        '
        Me.L_type.AutoSize = true
        Me.L_type.Font = New System.Drawing.Font("宋体", 11!)
        Me.L_type.Location = New System.Drawing.Point(24, 60)
        Me.L_type.Name = "L_type"
        Me.L_type.Size = New System.Drawing.Size(112, 15)
        Me.L_type.TabIndex = 1
        Me.L_type.Text = "武器类型：片手"
        '
        'L_name
        '
        Me.L_name.Font = New System.Drawing.Font("宋体", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.L_name.Location = New System.Drawing.Point(32, 17)
        Me.L_name.Name = "L_name"
        Me.L_name.Size = New System.Drawing.Size(239, 34)
        Me.L_name.TabIndex = 0
        Me.L_name.Text = "晓峰短剑"
        Me.L_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("宋体", 11!)
        Me.Label10.ForeColor = System.Drawing.Color.LightGray
        Me.Label10.Location = New System.Drawing.Point(8, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "[派生材料]"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("宋体", 11!)
        Me.Label9.ForeColor = System.Drawing.Color.LightGray
        Me.Label9.Location = New System.Drawing.Point(6, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 15)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "[锻造材料]"
        '
        'TV1
        '
        Me.TV1.Location = New System.Drawing.Point(72, 45)
        Me.TV1.Name = "TV1"
        Me.TV1.Size = New System.Drawing.Size(291, 570)
        Me.TV1.TabIndex = 18
        '
        'BS_xl
        '
        Me.BS_xl.DataMember = "rhythm"
        Me.BS_xl.DataSource = Me.MhotDataSet
        '
        'RhythmTableAdapter
        '
        Me.RhythmTableAdapter.ClearBeforeFill = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DGV_ps)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.DGV_dz)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(669, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(271, 291)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = false
        '
        'DGV_ps
        '
        Me.DGV_ps.AllowUserToAddRows = false
        Me.DGV_ps.AllowUserToDeleteRows = false
        Me.DGV_ps.AllowUserToResizeColumns = false
        Me.DGV_ps.AllowUserToResizeRows = false
        Me.DGV_ps.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_ps.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_ps.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_ps.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ps.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_ps.ColumnHeadersHeight = 22
        Me.DGV_ps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_ps.ColumnHeadersVisible = false
        Me.DGV_ps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.DGV_ps.EnableHeadersVisualStyles = false
        Me.DGV_ps.GridColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_ps.Location = New System.Drawing.Point(11, 164)
        Me.DGV_ps.MultiSelect = false
        Me.DGV_ps.Name = "DGV_ps"
        Me.DGV_ps.ReadOnly = true
        Me.DGV_ps.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ps.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_ps.RowHeadersVisible = false
        Me.DGV_ps.RowHeadersWidth = 40
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.DGV_ps.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_ps.RowTemplate.Height = 23
        Me.DGV_ps.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_ps.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ps.Size = New System.Drawing.Size(251, 108)
        Me.DGV_ps.TabIndex = 20
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "[锻造材料]"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = true
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'DGV_dz
        '
        Me.DGV_dz.AllowUserToAddRows = false
        Me.DGV_dz.AllowUserToDeleteRows = false
        Me.DGV_dz.AllowUserToResizeColumns = false
        Me.DGV_dz.AllowUserToResizeRows = false
        Me.DGV_dz.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_dz.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_dz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_dz.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_dz.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_dz.ColumnHeadersHeight = 22
        Me.DGV_dz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_dz.ColumnHeadersVisible = false
        Me.DGV_dz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.DGV_dz.EnableHeadersVisualStyles = false
        Me.DGV_dz.GridColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DGV_dz.Location = New System.Drawing.Point(9, 37)
        Me.DGV_dz.MultiSelect = false
        Me.DGV_dz.Name = "DGV_dz"
        Me.DGV_dz.ReadOnly = true
        Me.DGV_dz.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_dz.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_dz.RowHeadersVisible = false
        Me.DGV_dz.RowHeadersWidth = 40
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.DGV_dz.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_dz.RowTemplate.Height = 23
        Me.DGV_dz.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_dz.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_dz.Size = New System.Drawing.Size(251, 106)
        Me.DGV_dz.TabIndex = 15
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "[锻造材料]"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = true
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'BS_material
        '
        Me.BS_material.DataMember = "material"
        Me.BS_material.DataSource = Me.MhotDataSet
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = true
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(680, 340)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "* 红字材料为绑定材料。"
        '
        'CB_zw
        '
        Me.CB_zw.AutoSize = true
        Me.CB_zw.Location = New System.Drawing.Point(682, 373)
        Me.CB_zw.Name = "CB_zw"
        Me.CB_zw.Size = New System.Drawing.Size(78, 16)
        Me.CB_zw.TabIndex = 21
        Me.CB_zw.Text = "斩味加1档"
        Me.CB_zw.UseVisualStyleBackColor = true
        '
        'weapon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(961, 631)
        Me.Controls.Add(Me.CB_zw)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TV1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_type)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "weapon"
        Me.Text = "MHOTOOL 武器查询"
        CType(Me.BS_weapon, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MhotDataSet, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.P_cq.ResumeLayout(false)
        Me.P_cq.PerformLayout
        Me.P_zw.ResumeLayout(false)
        Me.P_zw.PerformLayout
        CType(Me.PB_zw, System.ComponentModel.ISupportInitialize).EndInit
        Me.P_xl.ResumeLayout(false)
        Me.P_xl.PerformLayout
        Me.TableLayoutPanel1.ResumeLayout(false)
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit
        Me.P_gong.ResumeLayout(false)
        Me.P_gong.PerformLayout
        CType(Me.DGV_gong, System.ComponentModel.ISupportInitialize).EndInit
        Me.P_nu.ResumeLayout(false)
        Me.P_nu.PerformLayout
        CType(Me.DGV_nu, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BS_xl, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.DGV_ps, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DGV_dz, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BS_material, System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents CB_type As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MhotDataSet As mhoTool.mhotDataSet
    Friend WithEvents BS_weapon As System.Windows.Forms.BindingSource
    Friend WithEvents WeaponTableAdapter As mhoTool.mhotDataSetTableAdapters.weaponTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents L_tg As System.Windows.Forms.Label
    Friend WithEvents L_hx As System.Windows.Forms.Label
    Friend WithEvents L_gj As System.Windows.Forms.Label
    Friend WithEvents L_zw As System.Windows.Forms.Label
    Friend WithEvents L_sx As System.Windows.Forms.Label
    Friend WithEvents L_userlv As System.Windows.Forms.Label
    Friend WithEvents L_type As System.Windows.Forms.Label
    Friend WithEvents L_name As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_zw As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents DGV_nu As System.Windows.Forms.DataGridView
    Friend WithEvents L_lv As System.Windows.Forms.Label
    Friend WithEvents L_ztSpeed As System.Windows.Forms.Label
    Friend WithEvents P_nu As System.Windows.Forms.Panel
    Friend WithEvents P_gong As System.Windows.Forms.Panel
    Friend WithEvents DGV_gong As System.Windows.Forms.DataGridView
    Friend WithEvents L_gp As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TV1 As System.Windows.Forms.TreeView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB10 As System.Windows.Forms.PictureBox
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_xl1 As System.Windows.Forms.Label
    Friend WithEvents L_xl2 As System.Windows.Forms.Label
    Friend WithEvents L_xl3 As System.Windows.Forms.Label
    Friend WithEvents L_xl4 As System.Windows.Forms.Label
    Friend WithEvents L_xl5 As System.Windows.Forms.Label
    Friend WithEvents BS_xl As System.Windows.Forms.BindingSource
    Friend WithEvents RhythmTableAdapter As mhoTool.mhotDataSetTableAdapters.rhythmTableAdapter
    Friend WithEvents P_xl As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents P_zw As System.Windows.Forms.Panel
    Friend WithEvents P_cq As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L_cq2 As System.Windows.Forms.Label
    Friend WithEvents L_cq1 As System.Windows.Forms.Label
    Friend WithEvents DGV_ps As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_dz As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BS_material As System.Windows.Forms.BindingSource
    Friend WithEvents MaterialTableAdapter As mhoTool.mhotDataSetTableAdapters.materialTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_zw As System.Windows.Forms.CheckBox
End Class
