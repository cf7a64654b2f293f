Option Strict Off
Option Explicit On

Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class weaponDataTable
        Inherits Global.System.Data.TypedTableBase(Of weaponRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnWID As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columncap As Global.System.Data.DataColumn
        
        Private columnpic As Global.System.Data.DataColumn
        
        Private column攻击 As Global.System.Data.DataColumn
        
        Private column会心等级 As Global.System.Data.DataColumn
        
        Private column角色等级 As Global.System.Data.DataColumn
        
        Private column水攻 As Global.System.Data.DataColumn
        
        Private column火攻 As Global.System.Data.DataColumn
        
        Private column雷攻 As Global.System.Data.DataColumn
        
        Private column龙攻 As Global.System.Data.DataColumn
        
        Private column冰攻 As Global.System.Data.DataColumn
        
        Private column毒攻 As Global.System.Data.DataColumn
        
        Private column眠攻 As Global.System.Data.DataColumn
        
        Private column麻攻 As Global.System.Data.DataColumn
        
        Private column斩味上限 As Global.System.Data.DataColumn
        
        Private column斩味1 As Global.System.Data.DataColumn
        
        Private column斩味2 As Global.System.Data.DataColumn
        
        Private column斩味3 As Global.System.Data.DataColumn
        
        Private column斩味4 As Global.System.Data.DataColumn
        
        Private column斩味5 As Global.System.Data.DataColumn
        
        Private column斩味6 As Global.System.Data.DataColumn
        
        Private column斩味7 As Global.System.Data.DataColumn
        
        Private column斩味8 As Global.System.Data.DataColumn
        
        Private column斩味9 As Global.System.Data.DataColumn
        
        Private column斩味10 As Global.System.Data.DataColumn
        
        Private column装填速度 As Global.System.Data.DataColumn
        
        Private column空1 As Global.System.Data.DataColumn
        
        Private column空2 As Global.System.Data.DataColumn
        
        Private column弹药1 As Global.System.Data.DataColumn
        
        Private column装填数1 As Global.System.Data.DataColumn
        
        Private column蓄力1 As Global.System.Data.DataColumn
        
        Private column后坐力1 As Global.System.Data.DataColumn
        
        Private column弹药2 As Global.System.Data.DataColumn
        
        Private column装填数2 As Global.System.Data.DataColumn
        
        Private column蓄力2 As Global.System.Data.DataColumn
        
        Private column后坐力2 As Global.System.Data.DataColumn
        
        Private column弹药3 As Global.System.Data.DataColumn
        
        Private column装填数3 As Global.System.Data.DataColumn
        
        Private column蓄力3 As Global.System.Data.DataColumn
        
        Private column后坐力3 As Global.System.Data.DataColumn
        
        Private column弹药4 As Global.System.Data.DataColumn
        
        Private column装填数4 As Global.System.Data.DataColumn
        
        Private column蓄力4 As Global.System.Data.DataColumn
        
        Private column后坐力4 As Global.System.Data.DataColumn
        
        Private column弹药5 As Global.System.Data.DataColumn
        
        Private column装填数5 As Global.System.Data.DataColumn
        
        Private column蓄力5 As Global.System.Data.DataColumn
        
        Private column后坐力5 As Global.System.Data.DataColumn
        
        Private column弹药6 As Global.System.Data.DataColumn
        
        Private column装填数6 As Global.System.Data.DataColumn
        
        Private column蓄力6 As Global.System.Data.DataColumn
        
        Private column后坐力6 As Global.System.Data.DataColumn
        
        Private column弹药7 As Global.System.Data.DataColumn
        
        Private column装填数7 As Global.System.Data.DataColumn
        
        Private column蓄力7 As Global.System.Data.DataColumn
        
        Private column后坐力7 As Global.System.Data.DataColumn
        
        Private column弹药8 As Global.System.Data.DataColumn
        
        Private column装填数8 As Global.System.Data.DataColumn
        
        Private column蓄力8 As Global.System.Data.DataColumn
        
        Private column后坐力8 As Global.System.Data.DataColumn
        
        Private column弹药9 As Global.System.Data.DataColumn
        
        Private column装填数9 As Global.System.Data.DataColumn
        
        Private column蓄力9 As Global.System.Data.DataColumn
        
        Private column后坐力9 As Global.System.Data.DataColumn
        
        Private column弹药10 As Global.System.Data.DataColumn
        
        Private column装填数10 As Global.System.Data.DataColumn
        
        Private column蓄力10 As Global.System.Data.DataColumn
        
        Private column后坐力10 As Global.System.Data.DataColumn
        
        Private column弓攻击类型1 As Global.System.Data.DataColumn
        
        Private column弓攻击类型2 As Global.System.Data.DataColumn
        
        Private column弓攻击类型3 As Global.System.Data.DataColumn
        
        Private column弓攻击类型4 As Global.System.Data.DataColumn
        
        Private column满槽弓瓶用量 As Global.System.Data.DataColumn
        
        Private column空3 As Global.System.Data.DataColumn
        
        Private column吊射1 As Global.System.Data.DataColumn
        
        Private column吊射2 As Global.System.Data.DataColumn
        
        Private column瓶类型1 As Global.System.Data.DataColumn
        
        Private column瓶装填数量1 As Global.System.Data.DataColumn
        
        Private column瓶类型2 As Global.System.Data.DataColumn
        
        Private column瓶装填数量2 As Global.System.Data.DataColumn
        
        Private column瓶类型3 As Global.System.Data.DataColumn
        
        Private column瓶装填数量3 As Global.System.Data.DataColumn
        
        Private column瓶类型4 As Global.System.Data.DataColumn
        
        Private column瓶装填数量4 As Global.System.Data.DataColumn
        
        Private column瓶类型5 As Global.System.Data.DataColumn
        
        Private column瓶装填数量5 As Global.System.Data.DataColumn
        
        Private column问1 As Global.System.Data.DataColumn
        
        Private column问2 As Global.System.Data.DataColumn
        
        Private column制造名称 As Global.System.Data.DataColumn
        
        Private column制造费用 As Global.System.Data.DataColumn
        
        Private column个数 As Global.System.Data.DataColumn
        
        Private column材料ID1 As Global.System.Data.DataColumn
        
        Private column材料名称1 As Global.System.Data.DataColumn
        
        Private column材料数量1 As Global.System.Data.DataColumn
        
        Private column材料ID2 As Global.System.Data.DataColumn
        
        Private column材料名称2 As Global.System.Data.DataColumn
        
        Private column材料数量2 As Global.System.Data.DataColumn
        
        Private column材料ID3 As Global.System.Data.DataColumn
        
        Private column材料名称3 As Global.System.Data.DataColumn
        
        Private column材料数量3 As Global.System.Data.DataColumn
        
        Private column材料ID4 As Global.System.Data.DataColumn
        
        Private column材料名称4 As Global.System.Data.DataColumn
        
        Private column材料数量4 As Global.System.Data.DataColumn
        
        Private column材料ID5 As Global.System.Data.DataColumn
        
        Private column材料名称5 As Global.System.Data.DataColumn
        
        Private column材料数量5 As Global.System.Data.DataColumn
        
        Private column材料ID6 As Global.System.Data.DataColumn
        
        Private column材料名称6 As Global.System.Data.DataColumn
        
        Private column材料数量6 As Global.System.Data.DataColumn
        
        Private column派生武器 As Global.System.Data.DataColumn
        
        Private column派生费用 As Global.System.Data.DataColumn
        
        Private column派生名称 As Global.System.Data.DataColumn
        
        Private column武器等级 As Global.System.Data.DataColumn
        
        Private column派生材料ID1 As Global.System.Data.DataColumn
        
        Private column派生材料数量1 As Global.System.Data.DataColumn
        
        Private column派生材料名称1 As Global.System.Data.DataColumn
        
        Private column派生材料ID2 As Global.System.Data.DataColumn
        
        Private column派生材料数量2 As Global.System.Data.DataColumn
        
        Private column派生材料名称2 As Global.System.Data.DataColumn
        
        Private column派生材料ID3 As Global.System.Data.DataColumn
        
        Private column派生材料数量3 As Global.System.Data.DataColumn
        
        Private column派生材料名称3 As Global.System.Data.DataColumn
        
        Private column派生材料ID4 As Global.System.Data.DataColumn
        
        Private column派生材料数量4 As Global.System.Data.DataColumn
        
        Private column派生材料名称4 As Global.System.Data.DataColumn
        
        Private column派生材料ID5 As Global.System.Data.DataColumn
        
        Private column派生材料数量5 As Global.System.Data.DataColumn
        
        Private column派生材料名称5 As Global.System.Data.DataColumn
        
        Private column派生材料ID6 As Global.System.Data.DataColumn
        
        Private column派生材料数量6 As Global.System.Data.DataColumn
        
        Private column派生材料名称6 As Global.System.Data.DataColumn
        
        Private column派生材料ID7 As Global.System.Data.DataColumn
        
        Private column派生材料数量7 As Global.System.Data.DataColumn
        
        Private column派生材料名称7 As Global.System.Data.DataColumn
        
        Private column怪 As Global.System.Data.DataColumn
        
        Private column炮击类型 As Global.System.Data.DataColumn
        
        Private column炮击等级 As Global.System.Data.DataColumn
        
        Private column问3 As Global.System.Data.DataColumn
        
        Private column笛按键颜色1 As Global.System.Data.DataColumn
        
        Private column笛按键颜色2 As Global.System.Data.DataColumn
        
        Private column笛按键颜色3 As Global.System.Data.DataColumn
        
        Private column笛技能1 As Global.System.Data.DataColumn
        
        Private column笛技能2 As Global.System.Data.DataColumn
        
        Private column笛技能3 As Global.System.Data.DataColumn
        
        Private column笛技能4 As Global.System.Data.DataColumn
        
        Private column笛技能5 As Global.System.Data.DataColumn
        
        Private column笛技能6 As Global.System.Data.DataColumn
        
        Private columnPY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddweaponRow( _
                    ByVal ID As Integer,  _
                    ByVal WID As Integer,  _
                    ByVal name As String,  _
                    ByVal type As String,  _
                    ByVal cap As String,  _
                    ByVal pic As String,  _
                    ByVal 攻击 As Integer,  _
                    ByVal 会心等级 As Integer,  _
                    ByVal 角色等级 As Integer,  _
                    ByVal 水攻 As Double,  _
                    ByVal 火攻 As Double,  _
                    ByVal 雷攻 As Double,  _
                    ByVal 龙攻 As Double,  _
                    ByVal 冰攻 As Double,  _
                    ByVal 毒攻 As String,  _
                    ByVal 眠攻 As String,  _
                    ByVal 麻攻 As String,  _
                    ByVal 斩味上限 As Double,  _
                    ByVal 斩味1 As Double,  _
                    ByVal 斩味2 As Double,  _
                    ByVal 斩味3 As Double,  _
                    ByVal 斩味4 As Double,  _
                    ByVal 斩味5 As Double,  _
                    ByVal 斩味6 As Double,  _
                    ByVal 斩味7 As Double,  _
                    ByVal 斩味8 As Double,  _
                    ByVal 斩味9 As Double,  _
                    ByVal 斩味10 As Double,  _
                    ByVal 装填速度 As String,  _
                    ByVal 空1 As String,  _
                    ByVal 空2 As String,  _
                    ByVal 弹药1 As String,  _
                    ByVal 装填数1 As String,  _
                    ByVal 蓄力1 As String,  _
                    ByVal 后坐力1 As String,  _
                    ByVal 弹药2 As String,  _
                    ByVal 装填数2 As String,  _
                    ByVal 蓄力2 As String,  _
                    ByVal 后坐力2 As String,  _
                    ByVal 弹药3 As String,  _
                    ByVal 装填数3 As String,  _
                    ByVal 蓄力3 As String,  _
                    ByVal 后坐力3 As String,  _
                    ByVal 弹药4 As String,  _
                    ByVal 装填数4 As String,  _
                    ByVal 蓄力4 As String,  _
                    ByVal 后坐力4 As String,  _
                    ByVal 弹药5 As String,  _
                    ByVal 装填数5 As String,  _
                    ByVal 蓄力5 As String,  _
                    ByVal 后坐力5 As String,  _
                    ByVal 弹药6 As String,  _
                    ByVal 装填数6 As String,  _
                    ByVal 蓄力6 As String,  _
                    ByVal 后坐力6 As String,  _
                    ByVal 弹药7 As String,  _
                    ByVal 装填数7 As String,  _
                    ByVal 蓄力7 As String,  _
                    ByVal 后坐力7 As String,  _
                    ByVal 弹药8 As String,  _
                    ByVal 装填数8 As String,  _
                    ByVal 蓄力8 As String,  _
                    ByVal 后坐力8 As String,  _
                    ByVal 弹药9 As String,  _
                    ByVal 装填数9 As String,  _
                    ByVal 蓄力9 As String,  _
                    ByVal 后坐力9 As String,  _
                    ByVal 弹药10 As String,  _
                    ByVal 装填数10 As String,  _
                    ByVal 蓄力10 As String,  _
                    ByVal 后坐力10 As String,  _
                    ByVal 弓攻击类型1 As Double,  _
                    ByVal 弓攻击类型2 As Double,  _
                    ByVal 弓攻击类型3 As Double,  _
                    ByVal 弓攻击类型4 As Double,  _
                    ByVal 满槽弓瓶用量 As String,  _
                    ByVal 空3 As String,  _
                    ByVal 吊射1 As String,  _
                    ByVal 吊射2 As String,  _
                    ByVal 瓶类型1 As String,  _
                    ByVal 瓶装填数量1 As String,  _
                    ByVal 瓶类型2 As String,  _
                    ByVal 瓶装填数量2 As String,  _
                    ByVal 瓶类型3 As String,  _
                    ByVal 瓶装填数量3 As String,  _
                    ByVal 瓶类型4 As String,  _
                    ByVal 瓶装填数量4 As String,  _
                    ByVal 瓶类型5 As String,  _
                    ByVal 瓶装填数量5 As String,  _
                    ByVal 问1 As Double,  _
                    ByVal 问2 As Double,  _
                    ByVal 制造名称 As String,  _
                    ByVal 制造费用 As Double,  _
                    ByVal 个数 As Double,  _
                    ByVal 材料ID1 As Double,  _
                    ByVal 材料名称1 As String,  _
                    ByVal 材料数量1 As Double,  _
                    ByVal 材料ID2 As Double,  _
                    ByVal 材料名称2 As String,  _
                    ByVal 材料数量2 As Double,  _
                    ByVal 材料ID3 As Double,  _
                    ByVal 材料名称3 As String,  _
                    ByVal 材料数量3 As Double,  _
                    ByVal 材料ID4 As String,  _
                    ByVal 材料名称4 As String,  _
                    ByVal 材料数量4 As String,  _
                    ByVal 材料ID5 As String,  _
                    ByVal 材料名称5 As String,  _
                    ByVal 材料数量5 As String,  _
                    ByVal 材料ID6 As String,  _
                    ByVal 材料名称6 As String,  _
                    ByVal 材料数量6 As String,  _
                    ByVal 派生武器 As Double,  _
                    ByVal 派生费用 As Double,  _
                    ByVal 派生名称 As String,  _
                    ByVal 武器等级 As Double,  _
                    ByVal 派生材料ID1 As Double,  _
                    ByVal 派生材料数量1 As Double,  _
                    ByVal 派生材料名称1 As String,  _
                    ByVal 派生材料ID2 As Double,  _
                    ByVal 派生材料数量2 As Double,  _
                    ByVal 派生材料名称2 As String,  _
                    ByVal 派生材料ID3 As Double,  _
                    ByVal 派生材料数量3 As Double,  _
                    ByVal 派生材料名称3 As String,  _
                    ByVal 派生材料ID4 As String,  _
                    ByVal 派生材料数量4 As String,  _
                    ByVal 派生材料名称4 As String,  _
                    ByVal 派生材料ID5 As String,  _
                    ByVal 派生材料数量5 As String,  _
                    ByVal 派生材料名称5 As String,  _
                    ByVal 派生材料ID6 As String,  _
                    ByVal 派生材料数量6 As String,  _
                    ByVal 派生材料名称6 As String,  _
                    ByVal 派生材料ID7 As String,  _
                    ByVal 派生材料数量7 As String,  _
                    ByVal 派生材料名称7 As String,  _
                    ByVal 怪 As String,  _
                    ByVal 炮击类型 As String,  _
                    ByVal 炮击等级 As String,  _
                    ByVal 问3 As String,  _
                    ByVal 笛按键颜色1 As String,  _
                    ByVal 笛按键颜色2 As String,  _
                    ByVal 笛按键颜色3 As String,  _
                    ByVal 笛技能1 As String,  _
                    ByVal 笛技能2 As String,  _
                    ByVal 笛技能3 As String,  _
                    ByVal 笛技能4 As String,  _
                    ByVal 笛技能5 As String,  _
                    ByVal 笛技能6 As String,  _
                    ByVal PY As String) As weaponRow
            Dim rowweaponRow As weaponRow = CType(Me.NewRow,weaponRow)
            Dim columnValuesArray() As Object = New Object() {ID, WID, name, type, cap, pic, 攻击, 会心等级, 角色等级, 水攻, 火攻, 雷攻, 龙攻, 冰攻, 毒攻, 眠攻, 麻攻, 斩味上限, 斩味1, 斩味2, 斩味3, 斩味4, 斩味5, 斩味6, 斩味7, 斩味8, 斩味9, 斩味10, 装填速度, 空1, 空2, 弹药1, 装填数1, 蓄力1, 后坐力1, 弹药2, 装填数2, 蓄力2, 后坐力2, 弹药3, 装填数3, 蓄力3, 后坐力3, 弹药4, 装填数4, 蓄力4, 后坐力4, 弹药5, 装填数5, 蓄力5, 后坐力5, 弹药6, 装填数6, 蓄力6, 后坐力6, 弹药7, 装填数7, 蓄力7, 后坐力7, 弹药8, 装填数8, 蓄力8, 后坐力8, 弹药9, 装填数9, 蓄力9, 后坐力9, 弹药10, 装填数10, 蓄力10, 后坐力10, 弓攻击类型1, 弓攻击类型2, 弓攻击类型3, 弓攻击类型4, 满槽弓瓶用量, 空3, 吊射1, 吊射2, 瓶类型1, 瓶装填数量1, 瓶类型2, 瓶装填数量2, 瓶类型3, 瓶装填数量3, 瓶类型4, 瓶装填数量4, 瓶类型5, 瓶装填数量5, 问1, 问2, 制造名称, 制造费用, 个数, 材料ID1, 材料名称1, 材料数量1, 材料ID2, 材料名称2, 材料数量2, 材料ID3, 材料名称3, 材料数量3, 材料ID4, 材料名称4, 材料数量4, 材料ID5, 材料名称5, 材料数量5, 材料ID6, 材料名称6, 材料数量6, 派生武器, 派生费用, 派生名称, 武器等级, 派生材料ID1, 派生材料数量1, 派生材料名称1, 派生材料ID2, 派生材料数量2, 派生材料名称2, 派生材料ID3, 派生材料数量3, 派生材料名称3, 派生材料ID4, 派生材料数量4, 派生材料名称4, 派生材料ID5, 派生材料数量5, 派生材料名称5, 派生材料ID6, 派生材料数量6, 派生材料名称6, 派生材料ID7, 派生材料数量7, 派生材料名称7, 怪, 炮击类型, 炮击等级, 问3, 笛按键颜色1, 笛按键颜色2, 笛按键颜色3, 笛技能1, 笛技能2, 笛技能3, 笛技能4, 笛技能5, 笛技能6, PY}
            rowweaponRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowweaponRow)
            Return rowweaponRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As weaponRow
            Return CType(Me.Rows.Find(New Object() {ID}),weaponRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As weaponDataTable = CType(MyBase.Clone,weaponDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New weaponDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnWID = MyBase.Columns("WID")
            Me.columnname = MyBase.Columns("name")
            Me.columntype = MyBase.Columns("type")
            Me.columncap = MyBase.Columns("cap")
            Me.columnpic = MyBase.Columns("pic")
            Me.column攻击 = MyBase.Columns("攻击")
            Me.column会心等级 = MyBase.Columns("会心等级")
            Me.column角色等级 = MyBase.Columns("角色等级")
            Me.column水攻 = MyBase.Columns("水攻")
            Me.column火攻 = MyBase.Columns("火攻")
            Me.column雷攻 = MyBase.Columns("雷攻")
            Me.column龙攻 = MyBase.Columns("龙攻")
            Me.column冰攻 = MyBase.Columns("冰攻")
            Me.column毒攻 = MyBase.Columns("毒攻")
            Me.column眠攻 = MyBase.Columns("眠攻")
            Me.column麻攻 = MyBase.Columns("麻攻")
            Me.column斩味上限 = MyBase.Columns("斩味上限")
            Me.column斩味1 = MyBase.Columns("斩味1")
            Me.column斩味2 = MyBase.Columns("斩味2")
            Me.column斩味3 = MyBase.Columns("斩味3")
            Me.column斩味4 = MyBase.Columns("斩味4")
            Me.column斩味5 = MyBase.Columns("斩味5")
            Me.column斩味6 = MyBase.Columns("斩味6")
            Me.column斩味7 = MyBase.Columns("斩味7")
            Me.column斩味8 = MyBase.Columns("斩味8")
            Me.column斩味9 = MyBase.Columns("斩味9")
            Me.column斩味10 = MyBase.Columns("斩味10")
            Me.column装填速度 = MyBase.Columns("装填速度")
            Me.column空1 = MyBase.Columns("空1")
            Me.column空2 = MyBase.Columns("空2")
            Me.column弹药1 = MyBase.Columns("弹药1")
            Me.column装填数1 = MyBase.Columns("装填数1")
            Me.column蓄力1 = MyBase.Columns("蓄力1")
            Me.column后坐力1 = MyBase.Columns("后坐力1")
            Me.column弹药2 = MyBase.Columns("弹药2")
            Me.column装填数2 = MyBase.Columns("装填数2")
            Me.column蓄力2 = MyBase.Columns("蓄力2")
            Me.column后坐力2 = MyBase.Columns("后坐力2")
            Me.column弹药3 = MyBase.Columns("弹药3")
            Me.column装填数3 = MyBase.Columns("装填数3")
            Me.column蓄力3 = MyBase.Columns("蓄力3")
            Me.column后坐力3 = MyBase.Columns("后坐力3")
            Me.column弹药4 = MyBase.Columns("弹药4")
            Me.column装填数4 = MyBase.Columns("装填数4")
            Me.column蓄力4 = MyBase.Columns("蓄力4")
            Me.column后坐力4 = MyBase.Columns("后坐力4")
            Me.column弹药5 = MyBase.Columns("弹药5")
            Me.column装填数5 = MyBase.Columns("装填数5")
            Me.column蓄力5 = MyBase.Columns("蓄力5")
            Me.column后坐力5 = MyBase.Columns("后坐力5")
            Me.column弹药6 = MyBase.Columns("弹药6")
            Me.column装填数6 = MyBase.Columns("装填数6")
            Me.column蓄力6 = MyBase.Columns("蓄力6")
            Me.column后坐力6 = MyBase.Columns("后坐力6")
            Me.column弹药7 = MyBase.Columns("弹药7")
            Me.column装填数7 = MyBase.Columns("装填数7")
            Me.column蓄力7 = MyBase.Columns("蓄力7")
            Me.column后坐力7 = MyBase.Columns("后坐力7")
            Me.column弹药8 = MyBase.Columns("弹药8")
            Me.column装填数8 = MyBase.Columns("装填数8")
            Me.column蓄力8 = MyBase.Columns("蓄力8")
            Me.column后坐力8 = MyBase.Columns("后坐力8")
            Me.column弹药9 = MyBase.Columns("弹药9")
            Me.column装填数9 = MyBase.Columns("装填数9")
            Me.column蓄力9 = MyBase.Columns("蓄力9")
            Me.column后坐力9 = MyBase.Columns("后坐力9")
            Me.column弹药10 = MyBase.Columns("弹药10")
            Me.column装填数10 = MyBase.Columns("装填数10")
            Me.column蓄力10 = MyBase.Columns("蓄力10")
            Me.column后坐力10 = MyBase.Columns("后坐力10")
            Me.column弓攻击类型1 = MyBase.Columns("弓攻击类型1")
            Me.column弓攻击类型2 = MyBase.Columns("弓攻击类型2")
            Me.column弓攻击类型3 = MyBase.Columns("弓攻击类型3")
            Me.column弓攻击类型4 = MyBase.Columns("弓攻击类型4")
            Me.column满槽弓瓶用量 = MyBase.Columns("满槽弓瓶用量")
            Me.column空3 = MyBase.Columns("空3")
            Me.column吊射1 = MyBase.Columns("吊射1")
            Me.column吊射2 = MyBase.Columns("吊射2")
            Me.column瓶类型1 = MyBase.Columns("瓶类型1")
            Me.column瓶装填数量1 = MyBase.Columns("瓶装填数量1")
            Me.column瓶类型2 = MyBase.Columns("瓶类型2")
            Me.column瓶装填数量2 = MyBase.Columns("瓶装填数量2")
            Me.column瓶类型3 = MyBase.Columns("瓶类型3")
            Me.column瓶装填数量3 = MyBase.Columns("瓶装填数量3")
            Me.column瓶类型4 = MyBase.Columns("瓶类型4")
            Me.column瓶装填数量4 = MyBase.Columns("瓶装填数量4")
            Me.column瓶类型5 = MyBase.Columns("瓶类型5")
            Me.column瓶装填数量5 = MyBase.Columns("瓶装填数量5")
            Me.column问1 = MyBase.Columns("问1")
            Me.column问2 = MyBase.Columns("问2")
            Me.column制造名称 = MyBase.Columns("制造名称")
            Me.column制造费用 = MyBase.Columns("制造费用")
            Me.column个数 = MyBase.Columns("个数")
            Me.column材料ID1 = MyBase.Columns("材料ID1")
            Me.column材料名称1 = MyBase.Columns("材料名称1")
            Me.column材料数量1 = MyBase.Columns("材料数量1")
            Me.column材料ID2 = MyBase.Columns("材料ID2")
            Me.column材料名称2 = MyBase.Columns("材料名称2")
            Me.column材料数量2 = MyBase.Columns("材料数量2")
            Me.column材料ID3 = MyBase.Columns("材料ID3")
            Me.column材料名称3 = MyBase.Columns("材料名称3")
            Me.column材料数量3 = MyBase.Columns("材料数量3")
            Me.column材料ID4 = MyBase.Columns("材料ID4")
            Me.column材料名称4 = MyBase.Columns("材料名称4")
            Me.column材料数量4 = MyBase.Columns("材料数量4")
            Me.column材料ID5 = MyBase.Columns("材料ID5")
            Me.column材料名称5 = MyBase.Columns("材料名称5")
            Me.column材料数量5 = MyBase.Columns("材料数量5")
            Me.column材料ID6 = MyBase.Columns("材料ID6")
            Me.column材料名称6 = MyBase.Columns("材料名称6")
            Me.column材料数量6 = MyBase.Columns("材料数量6")
            Me.column派生武器 = MyBase.Columns("派生武器")
            Me.column派生费用 = MyBase.Columns("派生费用")
            Me.column派生名称 = MyBase.Columns("派生名称")
            Me.column武器等级 = MyBase.Columns("武器等级")
            Me.column派生材料ID1 = MyBase.Columns("派生材料ID1")
            Me.column派生材料数量1 = MyBase.Columns("派生材料数量1")
            Me.column派生材料名称1 = MyBase.Columns("派生材料名称1")
            Me.column派生材料ID2 = MyBase.Columns("派生材料ID2")
            Me.column派生材料数量2 = MyBase.Columns("派生材料数量2")
            Me.column派生材料名称2 = MyBase.Columns("派生材料名称2")
            Me.column派生材料ID3 = MyBase.Columns("派生材料ID3")
            Me.column派生材料数量3 = MyBase.Columns("派生材料数量3")
            Me.column派生材料名称3 = MyBase.Columns("派生材料名称3")
            Me.column派生材料ID4 = MyBase.Columns("派生材料ID4")
            Me.column派生材料数量4 = MyBase.Columns("派生材料数量4")
            Me.column派生材料名称4 = MyBase.Columns("派生材料名称4")
            Me.column派生材料ID5 = MyBase.Columns("派生材料ID5")
            Me.column派生材料数量5 = MyBase.Columns("派生材料数量5")
            Me.column派生材料名称5 = MyBase.Columns("派生材料名称5")
            Me.column派生材料ID6 = MyBase.Columns("派生材料ID6")
            Me.column派生材料数量6 = MyBase.Columns("派生材料数量6")
            Me.column派生材料名称6 = MyBase.Columns("派生材料名称6")
            Me.column派生材料ID7 = MyBase.Columns("派生材料ID7")
            Me.column派生材料数量7 = MyBase.Columns("派生材料数量7")
            Me.column派生材料名称7 = MyBase.Columns("派生材料名称7")
            Me.column怪 = MyBase.Columns("怪")
            Me.column炮击类型 = MyBase.Columns("炮击类型")
            Me.column炮击等级 = MyBase.Columns("炮击等级")
            Me.column问3 = MyBase.Columns("问3")
            Me.column笛按键颜色1 = MyBase.Columns("笛按键颜色1")
            Me.column笛按键颜色2 = MyBase.Columns("笛按键颜色2")
            Me.column笛按键颜色3 = MyBase.Columns("笛按键颜色3")
            Me.column笛技能1 = MyBase.Columns("笛技能1")
            Me.column笛技能2 = MyBase.Columns("笛技能2")
            Me.column笛技能3 = MyBase.Columns("笛技能3")
            Me.column笛技能4 = MyBase.Columns("笛技能4")
            Me.column笛技能5 = MyBase.Columns("笛技能5")
            Me.column笛技能6 = MyBase.Columns("笛技能6")
            Me.columnPY = MyBase.Columns("PY")
        End Sub
        
    End Class
    
End Class
