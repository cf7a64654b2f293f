<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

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
    ''' VB array bounds are upper indexes, not lengths, so this holds 101 by 8 values (0 to 100, 0
    ''' to 7), all starting at 0.
    ''' </summary>
    Dim SP(100, 7) As Long
    ''' <summary>
    ''' Upper bound 5 gives six slots, 0 to 5, the same count as the fields ES0 through ES5. Each
    ''' slot is Nothing until assigned.
    ''' </summary>
    Dim ES(5) As BindingSource
    Dim equip(5) As Long
    ''' <summary>
    ''' Six rows by three columns (0 to 5, 0 to 2), 18 values in all, each starting at 0.
    ''' </summary>
    Dim ball(5, 2) As Long
    ''' <summary>
    ''' Three by three (0 to 2, 0 to 2), 9 values, each starting at 0.
    ''' </summary>
    Dim stone(2, 2) As Long
    ''' <summary>
    ''' Six slots, 0 to 5, while only B_b1 to B_b5 are declared, so at least one slot has no
    ''' matching field. Each slot is Nothing until assigned.
    ''' </summary>
    Dim bb(5) As Button
    ''' <summary>
    ''' Six slots, 0 to 5, while only NUD_b1 to NUD_b5 are declared, so at least one slot has no
    ''' matching field.
    ''' </summary>
    Dim nb(5) As NumericUpDown
    ''' <summary>
    ''' StartupPath has no trailing backslash, so both separators are written into the literal and a
    ''' file name can be appended directly. A program run from C:\Tools gives C:\Tools\配方\. This
    ''' line only builds the string; nothing here creates the folder.
    ''' </summary>
    Dim formulaPath As String = Application.StartupPath & "\配方\"
    ''' <summary>
    ''' False until set.
    ''' </summary>
    Dim start As Boolean
    ''' <summary>
    ''' Nothing until assigned. VB string comparison treats Nothing as equal to "", but calling a
    ''' method on it throws.
    ''' </summary>
    Dim saveFileName As String
    Dim fTitle As String

    ''' <summary>
    ''' Every control declared above is Nothing until InitializeComponent returns, so any setup that
    ''' reads a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws, so the form's
        ' own handle and controls are still released.
        Try
            ' components stays Nothing when the form holds no container-managed components, and
            ' AndAlso then skips the call. When disposing is False the call comes from the
            ' finalizer, and managed objects must not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
