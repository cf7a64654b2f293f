' Holds state shared across this form's partial class: arrays of controls, binding sources and
' locked values, the formula folder path and part names, plus designer component setup and
' disposal.
Partial Public Class mt

    'Windows 窗体设计器所必需的

    '技能数据索引
    Private SP(100, 7) As Long
    '装备对应的3张表
    Private ES(5) As BindingSource
    '装备对应的3个DGV
    Private DGV_E(5) As DataGridView
    '锁定的5个装备
    Private equip(5) As Long
    '计算需要的珠子数组
    Private ball(7, 2) As Long
    '用来锁定的强化石等级
    Private stone(2, 2) As Long
    ''' <summary>
    ''' A VB upper bound of 7 gives eight elements, indexed 0 to 7.
    ''' </summary>
    Private bb(7) As Button
    Private nb(7) As NumericUpDown
    ''' <summary>
    ''' Ends with a backslash so a file name can be appended directly.
    ''' </summary>
    Private formulaPath As String = Application.StartupPath & "\配方\"
    Private partName As String() = Split("头|胸|腕|腰|腿", "|")
    '过滤好的装备数据
    Private sbs(4) As BindingSource
    Private CB_skill(4) As CheckBox
    Private CB_S(4) As ComboBox
    Private B_S(2) As Button
    Private NUD_S(2) As NumericUpDown

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
