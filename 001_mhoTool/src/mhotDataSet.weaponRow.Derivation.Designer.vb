Option Strict Off
Option Explicit On

Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class weaponRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料ID7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料ID7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料ID7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料ID7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料数量7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料数量7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料数量7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料数量7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生材料名称7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生材料名称7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生材料名称7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生材料名称7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 怪() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.怪Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""怪""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.怪Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 炮击类型() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.炮击类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""炮击类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.炮击类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 炮击等级() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.炮击等级Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""炮击等级""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.炮击等级Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 问3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.问3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""问3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.问3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛按键颜色1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛按键颜色1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛按键颜色1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛按键颜色1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛按键颜色2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛按键颜色2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛按键颜色2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛按键颜色2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛按键颜色3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛按键颜色3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛按键颜色3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛按键颜色3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 笛技能6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.笛技能6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""笛技能6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.笛技能6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PY() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.PYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""PY""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.PYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWIDNull() As Boolean
            Return Me.IsNull(Me.tableweapon.WIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWIDNull()
            Me(Me.tableweapon.WIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableweapon.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tableweapon.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableweapon.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettypeNull()
            Me(Me.tableweapon.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscapNull() As Boolean
            Return Me.IsNull(Me.tableweapon.capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcapNull()
            Me(Me.tableweapon.capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspicNull() As Boolean
            Return Me.IsNull(Me.tableweapon.picColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpicNull()
            Me(Me.tableweapon.picColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is攻击Null() As Boolean
            Return Me.IsNull(Me.tableweapon.攻击Column)
        End Function
        
    End Class
    
End Class
