<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields hold the designer's controls. They stay Nothing until
    ''' InitializeComponent assigns them. Assigning a new object to any of them moves each
    ''' Handles-clause event handler from the old object to the new one.
    ''' </summary>
    Friend WithEvents LB_stone As System.Windows.Forms.ListBox
    Friend WithEvents LB_ball As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents T_stone As System.Windows.Forms.TextBox
    Friend WithEvents T_ball As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_s2 As System.Windows.Forms.TextBox
    Friend WithEvents T_s1 As System.Windows.Forms.TextBox
    Friend WithEvents LB_s2 As System.Windows.Forms.ListBox
    Friend WithEvents LB_s1 As System.Windows.Forms.ListBox
    Friend WithEvents SBS4 As System.Windows.Forms.BindingSource
    Friend WithEvents CB_equipName As System.Windows.Forms.CheckBox
    Friend WithEvents T_equipName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RB_bj As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jj As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents SBS0 As System.Windows.Forms.BindingSource
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T_s3 As System.Windows.Forms.TextBox
    Friend WithEvents LB_s3 As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CB_skill3 As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读取ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建配方ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用说明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新履历ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ES0 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim fields are Private. VB array bounds are inclusive, so SP holds 101 rows by 8
    ''' columns of Long, with indices 0 to 100 and 0 to 7, all starting at zero.
    ''' </summary>
    Dim SP(100, 7) As Long
    ''' <summary>
    ''' Six slots, indices 0 to 5, and each BindingSource reference is Nothing until code assigns
    ''' it.
    ''' </summary>
    Dim ES(5) As BindingSource
    Dim equip(5) As Long
    ''' <summary>
    ''' A 6 by 3 Long array, indices 0 to 5 by 0 to 2, zero-filled when the form is constructed.
    ''' </summary>
    Dim ball(5, 2) As Long
    ''' <summary>
    ''' A 3 by 3 Long array, indices 0 to 2 in each dimension.
    ''' </summary>
    Dim stone(2, 2) As Long
    ''' <summary>
    ''' Six Button slots here and six NumericUpDown slots below. Both arrays start with every
    ''' element Nothing, so code reading them must fill them first.
    ''' </summary>
    Dim bb(5) As Button
    Dim nb(5) As NumericUpDown
    ''' <summary>
    ''' Field initializers run before the constructor body, so this path is fixed once per form from
    ''' the executable's folder plus the 配方 subfolder. The trailing backslash lets a bare file name
    ''' be appended directly.
    ''' </summary>
    Dim formulaPath As String = Application.StartupPath & "\配方\"
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Dim start As Boolean
    ''' <summary>
    ''' Both strings start as Nothing until assigned.
    ''' </summary>
    Dim saveFileName As String
    Dim fTitle As String

    ''' <summary>
    ''' InitializeComponent must run first because it creates every control field above. Code added
    ''' to this constructor that touches a control belongs after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form disposal still runs even if disposing the component
        ' container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then the managed
            ' components are left alone. The Nothing check covers a form whose designer created no
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on so the base Form does its own cleanup for the same case.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
