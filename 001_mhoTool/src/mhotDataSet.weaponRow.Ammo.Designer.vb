Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class weaponRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力2() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力4() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力5() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力6() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力7() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药8() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数8() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力8() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力8() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药9() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数9() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力9() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力9() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弹药10() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弹药10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弹药10""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弹药10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 装填数10() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.装填数10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""装填数10""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.装填数10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 蓄力10() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.蓄力10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""蓄力10""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.蓄力10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 后坐力10() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.后坐力10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""后坐力10""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.后坐力10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弓攻击类型1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弓攻击类型1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弓攻击类型1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弓攻击类型1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弓攻击类型2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弓攻击类型2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弓攻击类型2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弓攻击类型2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弓攻击类型3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弓攻击类型3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弓攻击类型3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弓攻击类型3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 弓攻击类型4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableweapon.弓攻击类型4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""弓攻击类型4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.弓攻击类型4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 满槽弓瓶用量() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.满槽弓瓶用量Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""满槽弓瓶用量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.满槽弓瓶用量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 空3() As String
            Get
                Try 
                    Return CType(Me(Me.tableweapon.空3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""weapon""中列""空3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableweapon.空3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
