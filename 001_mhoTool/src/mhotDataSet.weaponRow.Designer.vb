Option Strict Off
Option Explicit On

Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class equipRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsno1Null()
            Me(Me.tableequip.sno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issno2Null() As Boolean
            Return Me.IsNull(Me.tableequip.sno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsno2Null()
            Me(Me.tableequip.sno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issno3Null() As Boolean
            Return Me.IsNull(Me.tableequip.sno3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsno3Null()
            Me(Me.tableequip.sno3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issno4Null() As Boolean
            Return Me.IsNull(Me.tableequip.sno4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsno4Null()
            Me(Me.tableequip.sno4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class weaponRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableweapon = CType(Me.Table,weaponDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableweapon.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableweapon.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableweapon.WIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""WID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.WIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""name""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""type""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""cap""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.picColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""pic""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.picColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 攻击() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableweapon.攻击Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""攻击""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.攻击Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 会心等级() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableweapon.会心等级Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""会心等级""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.会心等级Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 角色等级() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableweapon.角色等级Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""角色等级""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.角色等级Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 水攻() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.水攻Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""水攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.水攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 火攻() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.火攻Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""火攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.火攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雷攻() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.雷攻Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""雷攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.雷攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 龙攻() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.龙攻Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""龙攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.龙攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 冰攻() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.冰攻Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""冰攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.冰攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 毒攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.毒攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""毒攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.毒攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 眠攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.眠攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""眠攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.眠攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 麻攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.麻攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""麻攻""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.麻攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味上限() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味上限Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味上限""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味上限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 斩味10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.斩味10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""斩味10""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.斩味10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填速度() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填速度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填速度""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填速度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 空1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.空1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""空1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.空1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 空2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.空2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""空2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.空2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
