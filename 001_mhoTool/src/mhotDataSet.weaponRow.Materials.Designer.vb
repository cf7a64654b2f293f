Option Strict Off
Option Explicit On

Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class weaponRow
        Inherits Global.System.Data.DataRow
        
        Private tableweapon As weaponDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 吊射1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.吊射1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""吊射1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.吊射1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 吊射2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.吊射2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""吊射2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.吊射2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶类型1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶类型1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶类型1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶类型1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶装填数量1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶装填数量1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶装填数量1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶装填数量1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶类型2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶类型2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶类型2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶类型2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶装填数量2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶装填数量2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶装填数量2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶装填数量2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶类型3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶类型3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶类型3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶类型3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶装填数量3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶装填数量3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶装填数量3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶装填数量3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶类型4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶类型4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶类型4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶类型4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶装填数量4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶装填数量4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶装填数量4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶装填数量4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶类型5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶类型5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶类型5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶类型5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 瓶装填数量5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.瓶装填数量5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""瓶装填数量5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.瓶装填数量5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 问1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.问1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""问1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.问1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 问2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.问2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""问2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.问2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 制造名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.制造名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""制造名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.制造名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 制造费用() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.制造费用Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""制造费用""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.制造费用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 个数() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.个数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""个数""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.个数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称1() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料ID6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料ID6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料ID6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料ID6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料名称6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料名称6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料名称6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料名称6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 材料数量6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.材料数量6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""材料数量6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.材料数量6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生武器() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生武器Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生武器""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生武器Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生费用() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生费用Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生费用""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生费用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 派生名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.派生名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""派生名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.派生名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 武器等级() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.武器等级Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""武器等级""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.武器等级Column) = value
            End Set
        End Property
        
    End Class
    
End Class
