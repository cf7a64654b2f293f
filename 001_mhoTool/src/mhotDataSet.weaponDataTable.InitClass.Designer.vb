Option Strict Off
Option Explicit On

Partial Public Class mhotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class weaponDataTable
        Inherits Global.System.Data.TypedTableBase(Of weaponRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnWID = New Global.System.Data.DataColumn("WID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWID)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columncap = New Global.System.Data.DataColumn("cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncap)
            Me.columnpic = New Global.System.Data.DataColumn("pic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic)
            Me.column攻击 = New Global.System.Data.DataColumn("攻击", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column攻击)
            Me.column会心等级 = New Global.System.Data.DataColumn("会心等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会心等级)
            Me.column角色等级 = New Global.System.Data.DataColumn("角色等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色等级)
            Me.column水攻 = New Global.System.Data.DataColumn("水攻", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column水攻)
            Me.column火攻 = New Global.System.Data.DataColumn("火攻", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火攻)
            Me.column雷攻 = New Global.System.Data.DataColumn("雷攻", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雷攻)
            Me.column龙攻 = New Global.System.Data.DataColumn("龙攻", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column龙攻)
            Me.column冰攻 = New Global.System.Data.DataColumn("冰攻", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冰攻)
            Me.column毒攻 = New Global.System.Data.DataColumn("毒攻", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column毒攻)
            Me.column眠攻 = New Global.System.Data.DataColumn("眠攻", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column眠攻)
            Me.column麻攻 = New Global.System.Data.DataColumn("麻攻", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column麻攻)
            Me.column斩味上限 = New Global.System.Data.DataColumn("斩味上限", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味上限)
            Me.column斩味1 = New Global.System.Data.DataColumn("斩味1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味1)
            Me.column斩味2 = New Global.System.Data.DataColumn("斩味2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味2)
            Me.column斩味3 = New Global.System.Data.DataColumn("斩味3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味3)
            Me.column斩味4 = New Global.System.Data.DataColumn("斩味4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味4)
            Me.column斩味5 = New Global.System.Data.DataColumn("斩味5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味5)
            Me.column斩味6 = New Global.System.Data.DataColumn("斩味6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味6)
            Me.column斩味7 = New Global.System.Data.DataColumn("斩味7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味7)
            Me.column斩味8 = New Global.System.Data.DataColumn("斩味8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味8)
            Me.column斩味9 = New Global.System.Data.DataColumn("斩味9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味9)
            Me.column斩味10 = New Global.System.Data.DataColumn("斩味10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column斩味10)
            Me.column装填速度 = New Global.System.Data.DataColumn("装填速度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填速度)
            Me.column空1 = New Global.System.Data.DataColumn("空1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column空1)
            Me.column空2 = New Global.System.Data.DataColumn("空2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column空2)
            Me.column弹药1 = New Global.System.Data.DataColumn("弹药1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药1)
            Me.column装填数1 = New Global.System.Data.DataColumn("装填数1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数1)
            Me.column蓄力1 = New Global.System.Data.DataColumn("蓄力1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力1)
            Me.column后坐力1 = New Global.System.Data.DataColumn("后坐力1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力1)
            Me.column弹药2 = New Global.System.Data.DataColumn("弹药2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药2)
            Me.column装填数2 = New Global.System.Data.DataColumn("装填数2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数2)
            Me.column蓄力2 = New Global.System.Data.DataColumn("蓄力2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力2)
            Me.column后坐力2 = New Global.System.Data.DataColumn("后坐力2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力2)
            Me.column弹药3 = New Global.System.Data.DataColumn("弹药3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药3)
            Me.column装填数3 = New Global.System.Data.DataColumn("装填数3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数3)
            Me.column蓄力3 = New Global.System.Data.DataColumn("蓄力3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力3)
            Me.column后坐力3 = New Global.System.Data.DataColumn("后坐力3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力3)
            Me.column弹药4 = New Global.System.Data.DataColumn("弹药4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药4)
            Me.column装填数4 = New Global.System.Data.DataColumn("装填数4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数4)
            Me.column蓄力4 = New Global.System.Data.DataColumn("蓄力4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力4)
            Me.column后坐力4 = New Global.System.Data.DataColumn("后坐力4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力4)
            Me.column弹药5 = New Global.System.Data.DataColumn("弹药5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药5)
            Me.column装填数5 = New Global.System.Data.DataColumn("装填数5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数5)
            Me.column蓄力5 = New Global.System.Data.DataColumn("蓄力5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力5)
            Me.column后坐力5 = New Global.System.Data.DataColumn("后坐力5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力5)
            Me.column弹药6 = New Global.System.Data.DataColumn("弹药6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药6)
            Me.column装填数6 = New Global.System.Data.DataColumn("装填数6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数6)
            Me.column蓄力6 = New Global.System.Data.DataColumn("蓄力6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力6)
            Me.column后坐力6 = New Global.System.Data.DataColumn("后坐力6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力6)
            Me.column弹药7 = New Global.System.Data.DataColumn("弹药7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药7)
            Me.column装填数7 = New Global.System.Data.DataColumn("装填数7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数7)
            Me.column蓄力7 = New Global.System.Data.DataColumn("蓄力7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力7)
            Me.column后坐力7 = New Global.System.Data.DataColumn("后坐力7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力7)
            Me.column弹药8 = New Global.System.Data.DataColumn("弹药8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药8)
            Me.column装填数8 = New Global.System.Data.DataColumn("装填数8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数8)
            Me.column蓄力8 = New Global.System.Data.DataColumn("蓄力8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力8)
            Me.column后坐力8 = New Global.System.Data.DataColumn("后坐力8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力8)
            Me.column弹药9 = New Global.System.Data.DataColumn("弹药9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药9)
            Me.column装填数9 = New Global.System.Data.DataColumn("装填数9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数9)
            Me.column蓄力9 = New Global.System.Data.DataColumn("蓄力9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力9)
            Me.column后坐力9 = New Global.System.Data.DataColumn("后坐力9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力9)
            Me.column弹药10 = New Global.System.Data.DataColumn("弹药10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弹药10)
            Me.column装填数10 = New Global.System.Data.DataColumn("装填数10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装填数10)
            Me.column蓄力10 = New Global.System.Data.DataColumn("蓄力10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column蓄力10)
            Me.column后坐力10 = New Global.System.Data.DataColumn("后坐力10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column后坐力10)
            Me.column弓攻击类型1 = New Global.System.Data.DataColumn("弓攻击类型1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弓攻击类型1)
            Me.column弓攻击类型2 = New Global.System.Data.DataColumn("弓攻击类型2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弓攻击类型2)
            Me.column弓攻击类型3 = New Global.System.Data.DataColumn("弓攻击类型3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弓攻击类型3)
            Me.column弓攻击类型4 = New Global.System.Data.DataColumn("弓攻击类型4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弓攻击类型4)
            Me.column满槽弓瓶用量 = New Global.System.Data.DataColumn("满槽弓瓶用量", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column满槽弓瓶用量)
            Me.column空3 = New Global.System.Data.DataColumn("空3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column空3)
            Me.column吊射1 = New Global.System.Data.DataColumn("吊射1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column吊射1)
            Me.column吊射2 = New Global.System.Data.DataColumn("吊射2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column吊射2)
            Me.column瓶类型1 = New Global.System.Data.DataColumn("瓶类型1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶类型1)
            Me.column瓶装填数量1 = New Global.System.Data.DataColumn("瓶装填数量1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶装填数量1)
            Me.column瓶类型2 = New Global.System.Data.DataColumn("瓶类型2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶类型2)
            Me.column瓶装填数量2 = New Global.System.Data.DataColumn("瓶装填数量2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶装填数量2)
            Me.column瓶类型3 = New Global.System.Data.DataColumn("瓶类型3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶类型3)
            Me.column瓶装填数量3 = New Global.System.Data.DataColumn("瓶装填数量3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶装填数量3)
            Me.column瓶类型4 = New Global.System.Data.DataColumn("瓶类型4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶类型4)
            Me.column瓶装填数量4 = New Global.System.Data.DataColumn("瓶装填数量4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶装填数量4)
            Me.column瓶类型5 = New Global.System.Data.DataColumn("瓶类型5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶类型5)
            Me.column瓶装填数量5 = New Global.System.Data.DataColumn("瓶装填数量5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column瓶装填数量5)
            Me.column问1 = New Global.System.Data.DataColumn("问1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column问1)
            Me.column问2 = New Global.System.Data.DataColumn("问2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column问2)
            Me.column制造名称 = New Global.System.Data.DataColumn("制造名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制造名称)
            Me.column制造费用 = New Global.System.Data.DataColumn("制造费用", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制造费用)
            Me.column个数 = New Global.System.Data.DataColumn("个数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column个数)
            Me.column材料ID1 = New Global.System.Data.DataColumn("材料ID1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID1)
            Me.column材料名称1 = New Global.System.Data.DataColumn("材料名称1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称1)
            Me.column材料数量1 = New Global.System.Data.DataColumn("材料数量1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量1)
            Me.column材料ID2 = New Global.System.Data.DataColumn("材料ID2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID2)
            Me.column材料名称2 = New Global.System.Data.DataColumn("材料名称2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称2)
            Me.column材料数量2 = New Global.System.Data.DataColumn("材料数量2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量2)
            Me.column材料ID3 = New Global.System.Data.DataColumn("材料ID3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID3)
            Me.column材料名称3 = New Global.System.Data.DataColumn("材料名称3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称3)
            Me.column材料数量3 = New Global.System.Data.DataColumn("材料数量3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量3)
            Me.column材料ID4 = New Global.System.Data.DataColumn("材料ID4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID4)
            Me.column材料名称4 = New Global.System.Data.DataColumn("材料名称4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称4)
            Me.column材料数量4 = New Global.System.Data.DataColumn("材料数量4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量4)
            Me.column材料ID5 = New Global.System.Data.DataColumn("材料ID5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID5)
            Me.column材料名称5 = New Global.System.Data.DataColumn("材料名称5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称5)
            Me.column材料数量5 = New Global.System.Data.DataColumn("材料数量5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量5)
            Me.column材料ID6 = New Global.System.Data.DataColumn("材料ID6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料ID6)
            Me.column材料名称6 = New Global.System.Data.DataColumn("材料名称6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名称6)
            Me.column材料数量6 = New Global.System.Data.DataColumn("材料数量6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量6)
            Me.column派生武器 = New Global.System.Data.DataColumn("派生武器", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生武器)
            Me.column派生费用 = New Global.System.Data.DataColumn("派生费用", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生费用)
            Me.column派生名称 = New Global.System.Data.DataColumn("派生名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生名称)
            Me.column武器等级 = New Global.System.Data.DataColumn("武器等级", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column武器等级)
            Me.column派生材料ID1 = New Global.System.Data.DataColumn("派生材料ID1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID1)
            Me.column派生材料数量1 = New Global.System.Data.DataColumn("派生材料数量1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量1)
            Me.column派生材料名称1 = New Global.System.Data.DataColumn("派生材料名称1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称1)
            Me.column派生材料ID2 = New Global.System.Data.DataColumn("派生材料ID2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID2)
            Me.column派生材料数量2 = New Global.System.Data.DataColumn("派生材料数量2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量2)
            Me.column派生材料名称2 = New Global.System.Data.DataColumn("派生材料名称2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称2)
            Me.column派生材料ID3 = New Global.System.Data.DataColumn("派生材料ID3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID3)
            Me.column派生材料数量3 = New Global.System.Data.DataColumn("派生材料数量3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量3)
            Me.column派生材料名称3 = New Global.System.Data.DataColumn("派生材料名称3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称3)
            Me.column派生材料ID4 = New Global.System.Data.DataColumn("派生材料ID4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID4)
            Me.column派生材料数量4 = New Global.System.Data.DataColumn("派生材料数量4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量4)
            Me.column派生材料名称4 = New Global.System.Data.DataColumn("派生材料名称4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称4)
            Me.column派生材料ID5 = New Global.System.Data.DataColumn("派生材料ID5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID5)
            Me.column派生材料数量5 = New Global.System.Data.DataColumn("派生材料数量5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量5)
            Me.column派生材料名称5 = New Global.System.Data.DataColumn("派生材料名称5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称5)
            Me.column派生材料ID6 = New Global.System.Data.DataColumn("派生材料ID6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID6)
            Me.column派生材料数量6 = New Global.System.Data.DataColumn("派生材料数量6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量6)
            Me.column派生材料名称6 = New Global.System.Data.DataColumn("派生材料名称6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称6)
            Me.column派生材料ID7 = New Global.System.Data.DataColumn("派生材料ID7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料ID7)
            Me.column派生材料数量7 = New Global.System.Data.DataColumn("派生材料数量7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料数量7)
            Me.column派生材料名称7 = New Global.System.Data.DataColumn("派生材料名称7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column派生材料名称7)
            Me.column怪 = New Global.System.Data.DataColumn("怪", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column怪)
            Me.column炮击类型 = New Global.System.Data.DataColumn("炮击类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮击类型)
            Me.column炮击等级 = New Global.System.Data.DataColumn("炮击等级", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮击等级)
            Me.column问3 = New Global.System.Data.DataColumn("问3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column问3)
            Me.column笛按键颜色1 = New Global.System.Data.DataColumn("笛按键颜色1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛按键颜色1)
            Me.column笛按键颜色2 = New Global.System.Data.DataColumn("笛按键颜色2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛按键颜色2)
            Me.column笛按键颜色3 = New Global.System.Data.DataColumn("笛按键颜色3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛按键颜色3)
            Me.column笛技能1 = New Global.System.Data.DataColumn("笛技能1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能1)
            Me.column笛技能2 = New Global.System.Data.DataColumn("笛技能2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能2)
            Me.column笛技能3 = New Global.System.Data.DataColumn("笛技能3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能3)
            Me.column笛技能4 = New Global.System.Data.DataColumn("笛技能4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能4)
            Me.column笛技能5 = New Global.System.Data.DataColumn("笛技能5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能5)
            Me.column笛技能6 = New Global.System.Data.DataColumn("笛技能6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column笛技能6)
            Me.columnPY = New Global.System.Data.DataColumn("PY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPY)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnname.MaxLength = 255
            Me.columntype.MaxLength = 255
            Me.columncap.MaxLength = 255
            Me.columnpic.MaxLength = 255
            Me.column毒攻.MaxLength = 255
            Me.column眠攻.MaxLength = 255
            Me.column麻攻.MaxLength = 255
            Me.column装填速度.MaxLength = 255
            Me.column空1.MaxLength = 255
            Me.column空2.MaxLength = 255
            Me.column弹药1.MaxLength = 255
            Me.column装填数1.MaxLength = 255
            Me.column蓄力1.MaxLength = 255
            Me.column后坐力1.MaxLength = 255
            Me.column弹药2.MaxLength = 255
            Me.column装填数2.MaxLength = 255
            Me.column蓄力2.MaxLength = 255
            Me.column后坐力2.MaxLength = 255
            Me.column弹药3.MaxLength = 255
            Me.column装填数3.MaxLength = 255
            Me.column蓄力3.MaxLength = 255
            Me.column后坐力3.MaxLength = 255
            Me.column弹药4.MaxLength = 255
            Me.column装填数4.MaxLength = 255
            Me.column蓄力4.MaxLength = 255
            Me.column后坐力4.MaxLength = 255
            Me.column弹药5.MaxLength = 255
            Me.column装填数5.MaxLength = 255
            Me.column蓄力5.MaxLength = 255
            Me.column后坐力5.MaxLength = 255
            Me.column弹药6.MaxLength = 255
            Me.column装填数6.MaxLength = 255
            Me.column蓄力6.MaxLength = 255
            Me.column后坐力6.MaxLength = 255
            Me.column弹药7.MaxLength = 255
            Me.column装填数7.MaxLength = 255
            Me.column蓄力7.MaxLength = 255
            Me.column后坐力7.MaxLength = 255
            Me.column弹药8.MaxLength = 255
            Me.column装填数8.MaxLength = 255
            Me.column蓄力8.MaxLength = 255
            Me.column后坐力8.MaxLength = 255
            Me.column弹药9.MaxLength = 255
            Me.column装填数9.MaxLength = 255
            Me.column蓄力9.MaxLength = 255
            Me.column后坐力9.MaxLength = 255
            Me.column弹药10.MaxLength = 255
            Me.column装填数10.MaxLength = 255
            Me.column蓄力10.MaxLength = 255
            Me.column后坐力10.MaxLength = 255
            Me.column满槽弓瓶用量.MaxLength = 255
            Me.column空3.MaxLength = 255
            Me.column吊射1.MaxLength = 255
            Me.column吊射2.MaxLength = 255
            Me.column瓶类型1.MaxLength = 255
            Me.column瓶装填数量1.MaxLength = 255
            Me.column瓶类型2.MaxLength = 255
            Me.column瓶装填数量2.MaxLength = 255
            Me.column瓶类型3.MaxLength = 255
            Me.column瓶装填数量3.MaxLength = 255
            Me.column瓶类型4.MaxLength = 255
            Me.column瓶装填数量4.MaxLength = 255
            Me.column瓶类型5.MaxLength = 255
            Me.column瓶装填数量5.MaxLength = 255
            Me.column制造名称.MaxLength = 255
            Me.column材料名称1.MaxLength = 255
            Me.column材料名称2.MaxLength = 255
            Me.column材料名称3.MaxLength = 255
            Me.column材料ID4.MaxLength = 255
            Me.column材料名称4.MaxLength = 255
            Me.column材料数量4.MaxLength = 255
            Me.column材料ID5.MaxLength = 255
            Me.column材料名称5.MaxLength = 255
            Me.column材料数量5.MaxLength = 255
            Me.column材料ID6.MaxLength = 255
            Me.column材料名称6.MaxLength = 255
            Me.column材料数量6.MaxLength = 255
            Me.column派生名称.MaxLength = 255
            Me.column派生材料名称1.MaxLength = 255
            Me.column派生材料名称2.MaxLength = 255
            Me.column派生材料名称3.MaxLength = 255
            Me.column派生材料ID4.MaxLength = 255
            Me.column派生材料数量4.MaxLength = 255
            Me.column派生材料名称4.MaxLength = 255
            Me.column派生材料ID5.MaxLength = 255
            Me.column派生材料数量5.MaxLength = 255
            Me.column派生材料名称5.MaxLength = 255
            Me.column派生材料ID6.MaxLength = 255
            Me.column派生材料数量6.MaxLength = 255
            Me.column派生材料名称6.MaxLength = 255
            Me.column派生材料ID7.MaxLength = 255
            Me.column派生材料数量7.MaxLength = 255
            Me.column派生材料名称7.MaxLength = 255
            Me.column怪.MaxLength = 255
            Me.column炮击类型.MaxLength = 255
            Me.column炮击等级.MaxLength = 255
            Me.column问3.MaxLength = 255
            Me.column笛按键颜色1.MaxLength = 255
            Me.column笛按键颜色2.MaxLength = 255
            Me.column笛按键颜色3.MaxLength = 255
            Me.column笛技能1.MaxLength = 255
            Me.column笛技能2.MaxLength = 255
            Me.column笛技能3.MaxLength = 255
            Me.column笛技能4.MaxLength = 255
            Me.column笛技能5.MaxLength = 255
            Me.column笛技能6.MaxLength = 255
            Me.columnPY.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewweaponRow() As weaponRow
            Return CType(Me.NewRow,weaponRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New weaponRow(builder)
        End Function
        
    End Class
    
End Class
