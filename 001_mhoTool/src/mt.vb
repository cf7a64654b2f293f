Imports System.Net
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mt

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column is a Friend field declared WithEvents, so any method of mt whose Handles clause
    ''' names it is attached automatically once the field is assigned, and other code in the same
    ''' assembly can reach it. The field holds Nothing until an instance is assigned.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declaring these fields puts nothing into a grid, so their order and numbering here do not
    ''' decide which grid holds a column or where it appears.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "各种变量"

    '声明二维数组，存放技能各个等级点数
    '将配装所需的控件放进数组中，便于调用
    '声明数组，用于显示装备信息
    '声明数组，用于显示宝玉信息
    '声明数组，用于显示摩古龙石信息
    '将按钮、数字框、CheckBox放入数组中，以便于统一调用、赋值等
    Dim start As Boolean

    '保存文件的时候的文件名
    Dim saveFileName As String
    '标题栏文字
    Dim fTitle As String

    '用于存放“第n套装备”前面不同的部分文字，用于arm函数和Load事件

    '软件升级用到的一些参数们
    Dim upFileName As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to mt, so only code in the partial class mt
    ''' can read or set them. Each String starts as Nothing rather than holding text, so instance
    ''' calls such as Length throw until a value is assigned.
    ''' </summary>
    Dim upFilePath As String
    Dim upFileUrl As String
    Dim upFileVerNew As String
    Dim upFileMD5 As String

    ''' <summary>
    ''' This second group of fields is also Private to mt and is kept apart from the upFile fields
    ''' above. Each of these fields likewise starts as Nothing.
    ''' </summary>
    Dim XmlFileName As String
    Dim XmlFilePath As String
    Dim XmlFileUrl As String
    Dim verNew As String
    ''' <summary>
    ''' Starts as False, so any read before an assignment sees no new version.
    ''' </summary>
    Dim isNewVer As Boolean
    ''' <summary>
    ''' Long is 64 bits wide, so values past Integer's limit of 2,147,483,647 still fit. It starts
    ''' at 0.
    ''' </summary>
    Dim dlStart As Long
    Dim dlUrl As String
    '当前版本和升级压缩包解压的文件夹的路径
    Dim verInto As String
    ''' <summary>
    ''' Like the other Strings here, it is Nothing until it is assigned.
    ''' </summary>
    Dim unzipFilePath As String


#End Region


End Class
