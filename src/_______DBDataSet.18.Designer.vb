Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与DataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住民税第2回目以降Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住民税第2回目以降
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnggg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hhhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhhh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 積立金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column積立金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税金等控除額の合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税金等控除額の合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 総控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column総控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税還付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税還付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年末調整不足額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年末調整不足額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 差引支給額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column差引支給額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前職分給与Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前職分給与
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前職分社会保険Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前職分社会保険
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前職分所得税Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前職分所得税
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実施年月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実施年月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 給与Row
            Get
                Return CType(Me.Rows(index),給与Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add給与Row(ByVal row As 給与Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add給与Row( _
                    ByVal WoID As Integer,  _
                    ByVal 所属コード As Integer,  _
                    ByVal 就業日数 As Integer,  _
                    ByVal 出勤日数 As Integer,  _
                    ByVal 有給休暇日数 As Integer,  _
                    ByVal 有給休暇取得日数 As Integer,  _
                    ByVal 特別日数 As Integer,  _
                    ByVal 欠勤日数 As Integer,  _
                    ByVal 遅刻日数 As Integer,  _
                    ByVal 代休日数 As Integer,  _
                    ByVal 出勤時間 As Integer,  _
                    ByVal 所定労働時間 As Integer,  _
                    ByVal 残業時間 As Integer,  _
                    ByVal 深夜残業時間 As Integer,  _
                    ByVal 休日出勤時間 As Integer,  _
                    ByVal 基本給 As Decimal,  _
                    ByVal 時給 As Decimal,  _
                    ByVal 日給 As Decimal,  _
                    ByVal 残業単価 As Decimal,  _
                    ByVal 深夜残業単価 As Decimal,  _
                    ByVal 休日残業単価 As Decimal,  _
                    ByVal 賞与 As Decimal,  _
                    ByVal 時間外手当 As Decimal,  _
                    ByVal 役職手当 As Decimal,  _
                    ByVal 皆勤手当 As Decimal,  _
                    ByVal 家族手当 As Decimal,  _
                    ByVal 業務手当 As Decimal,  _
                    ByVal aaa As Decimal,  _
                    ByVal bbb As Decimal,  _
                    ByVal ccc As Decimal,  _
                    ByVal ddd As Decimal,  _
                    ByVal eee As Decimal,  _
                    ByVal fff As Decimal,  _
                    ByVal 課税分交通費 As Decimal,  _
                    ByVal 基本給及び諸手当の合計 As Decimal,  _
                    ByVal 非課税分交通費 As Decimal,  _
                    ByVal その他の非課税分 As Decimal,  _
                    ByVal 非課税分賃金額の合計 As Decimal,  _
                    ByVal 総支給額 As Decimal,  _
                    ByVal 健康保険料 As Decimal,  _
                    ByVal 介護保険料 As Decimal,  _
                    ByVal 厚生年金保険料 As Decimal,  _
                    ByVal 雇用保険料 As Decimal,  _
                    ByVal 社会保険料調整額 As Decimal,  _
                    ByVal 社会保険料控除額の合計 As Decimal,  _
                    ByVal 課税対象額 As Decimal,  _
                    ByVal 源泉所得税 As Decimal,  _
                    ByVal 住民税第1回目 As Decimal,  _
                    ByVal 住民税第2回目以降 As Decimal,  _
                    ByVal ggg As Decimal,  _
                    ByVal hhh As Decimal,  _
                    ByVal 積立金 As Decimal,  _
                    ByVal 税金等控除額の合計 As Decimal,  _
                    ByVal 総控除額 As Decimal,  _
                    ByVal 税還付 As Decimal,  _
                    ByVal 年末調整不足額 As Decimal,  _
                    ByVal 差引支給額 As Decimal,  _
                    ByVal 前職分給与 As Decimal,  _
                    ByVal 前職分社会保険 As Decimal,  _
                    ByVal 前職分所得税 As Decimal,  _
                    ByVal 実施年月 As String) As 給与Row
            Dim row給与Row As 給与Row = CType(Me.NewRow,給与Row)
            Dim columnValuesArray() As Object = New Object() {WoID, 所属コード, 就業日数, 出勤日数, 有給休暇日数, 有給休暇取得日数, 特別日数, 欠勤日数, 遅刻日数, 代休日数, 出勤時間, 所定労働時間, 残業時間, 深夜残業時間, 休日出勤時間, 基本給, 時給, 日給, 残業単価, 深夜残業単価, 休日残業単価, 賞与, 時間外手当, 役職手当, 皆勤手当, 家族手当, 業務手当, aaa, bbb, ccc, ddd, eee, fff, 課税分交通費, 基本給及び諸手当の合計, 非課税分交通費, その他の非課税分, 非課税分賃金額の合計, 総支給額, 健康保険料, 介護保険料, 厚生年金保険料, 雇用保険料, 社会保険料調整額, 社会保険料控除額の合計, 課税対象額, 源泉所得税, 住民税第1回目, 住民税第2回目以降, ggg, hhh, 積立金, 税金等控除額の合計, 総控除額, 税還付, 年末調整不足額, 差引支給額, 前職分給与, 前職分社会保険, 前職分所得税, 実施年月}
            row給与Row.ItemArray = columnValuesArray
            Me.Rows.Add(row給与Row)
            Return row給与Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 給与DataTable = CType(MyBase.Clone,給与DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 給与DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column所属コード = MyBase.Columns("所属コード")
            Me.column就業日数 = MyBase.Columns("就業日数")
            Me.column出勤日数 = MyBase.Columns("出勤日数")
            Me.column有給休暇日数 = MyBase.Columns("有給休暇日数")
            Me.column有給休暇取得日数 = MyBase.Columns("有給休暇取得日数")
            Me.column特別日数 = MyBase.Columns("特別日数")
            Me.column欠勤日数 = MyBase.Columns("欠勤日数")
            Me.column遅刻日数 = MyBase.Columns("遅刻日数")
            Me.column代休日数 = MyBase.Columns("代休日数")
            Me.column出勤時間 = MyBase.Columns("出勤時間")
            Me.column所定労働時間 = MyBase.Columns("所定労働時間")
            Me.column残業時間 = MyBase.Columns("残業時間")
            Me.column深夜残業時間 = MyBase.Columns("深夜残業時間")
            Me.column休日出勤時間 = MyBase.Columns("休日出勤時間")
            Me.column基本給 = MyBase.Columns("基本給")
            Me.column時給 = MyBase.Columns("時給")
            Me.column日給 = MyBase.Columns("日給")
            Me.column残業単価 = MyBase.Columns("残業単価")
            Me.column深夜残業単価 = MyBase.Columns("深夜残業単価")
            Me.column休日残業単価 = MyBase.Columns("休日残業単価")
            Me.column賞与 = MyBase.Columns("賞与")
            Me.column時間外手当 = MyBase.Columns("時間外手当")
            Me.column役職手当 = MyBase.Columns("役職手当")
            Me.column皆勤手当 = MyBase.Columns("皆勤手当")
            Me.column家族手当 = MyBase.Columns("家族手当")
            Me.column業務手当 = MyBase.Columns("業務手当")
            Me.columnaaa = MyBase.Columns("aaa")
            Me.columnbbb = MyBase.Columns("bbb")
            Me.columnccc = MyBase.Columns("ccc")
            Me.columnddd = MyBase.Columns("ddd")
            Me.columneee = MyBase.Columns("eee")
            Me.columnfff = MyBase.Columns("fff")
            Me.column課税分交通費 = MyBase.Columns("課税分交通費")
            Me.column基本給及び諸手当の合計 = MyBase.Columns("基本給及び諸手当の合計")
            Me.column非課税分交通費 = MyBase.Columns("非課税分交通費")
            Me.columnその他の非課税分 = MyBase.Columns("その他の非課税分")
            Me.column非課税分賃金額の合計 = MyBase.Columns("非課税分賃金額の合計")
            Me.column総支給額 = MyBase.Columns("総支給額")
            Me.column健康保険料 = MyBase.Columns("健康保険料")
            Me.column介護保険料 = MyBase.Columns("介護保険料")
            Me.column厚生年金保険料 = MyBase.Columns("厚生年金保険料")
            Me.column雇用保険料 = MyBase.Columns("雇用保険料")
            Me.column社会保険料調整額 = MyBase.Columns("社会保険料調整額")
            Me.column社会保険料控除額の合計 = MyBase.Columns("社会保険料控除額の合計")
            Me.column課税対象額 = MyBase.Columns("課税対象額")
            Me.column源泉所得税 = MyBase.Columns("源泉所得税")
            Me.column住民税第1回目 = MyBase.Columns("住民税第1回目")
            Me.column住民税第2回目以降 = MyBase.Columns("住民税第2回目以降")
            Me.columnggg = MyBase.Columns("ggg")
            Me.columnhhh = MyBase.Columns("hhh")
            Me.column積立金 = MyBase.Columns("積立金")
            Me.column税金等控除額の合計 = MyBase.Columns("税金等控除額の合計")
            Me.column総控除額 = MyBase.Columns("総控除額")
            Me.column税還付 = MyBase.Columns("税還付")
            Me.column年末調整不足額 = MyBase.Columns("年末調整不足額")
            Me.column差引支給額 = MyBase.Columns("差引支給額")
            Me.column前職分給与 = MyBase.Columns("前職分給与")
            Me.column前職分社会保険 = MyBase.Columns("前職分社会保険")
            Me.column前職分所得税 = MyBase.Columns("前職分所得税")
            Me.column実施年月 = MyBase.Columns("実施年月")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column所属コード = New Global.System.Data.DataColumn("所属コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属コード)
            Me.column就業日数 = New Global.System.Data.DataColumn("就業日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業日数)
            Me.column出勤日数 = New Global.System.Data.DataColumn("出勤日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日数)
            Me.column有給休暇日数 = New Global.System.Data.DataColumn("有給休暇日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有給休暇日数)
            Me.column有給休暇取得日数 = New Global.System.Data.DataColumn("有給休暇取得日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有給休暇取得日数)
            Me.column特別日数 = New Global.System.Data.DataColumn("特別日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別日数)
            Me.column欠勤日数 = New Global.System.Data.DataColumn("欠勤日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠勤日数)
            Me.column遅刻日数 = New Global.System.Data.DataColumn("遅刻日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column遅刻日数)
            Me.column代休日数 = New Global.System.Data.DataColumn("代休日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代休日数)
            Me.column出勤時間 = New Global.System.Data.DataColumn("出勤時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤時間)
            Me.column所定労働時間 = New Global.System.Data.DataColumn("所定労働時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所定労働時間)
            Me.column残業時間 = New Global.System.Data.DataColumn("残業時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column残業時間)
            Me.column深夜残業時間 = New Global.System.Data.DataColumn("深夜残業時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column深夜残業時間)
            Me.column休日出勤時間 = New Global.System.Data.DataColumn("休日出勤時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column休日出勤時間)
            Me.column基本給 = New Global.System.Data.DataColumn("基本給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給)
            Me.column時給 = New Global.System.Data.DataColumn("時給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時給)
            Me.column日給 = New Global.System.Data.DataColumn("日給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日給)
            Me.column残業単価 = New Global.System.Data.DataColumn("残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column残業単価)
            Me.column深夜残業単価 = New Global.System.Data.DataColumn("深夜残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column深夜残業単価)
            Me.column休日残業単価 = New Global.System.Data.DataColumn("休日残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column休日残業単価)
            Me.column賞与 = New Global.System.Data.DataColumn("賞与", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与)
            Me.column時間外手当 = New Global.System.Data.DataColumn("時間外手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時間外手当)
            Me.column役職手当 = New Global.System.Data.DataColumn("役職手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職手当)
            Me.column皆勤手当 = New Global.System.Data.DataColumn("皆勤手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column皆勤手当)
            Me.column家族手当 = New Global.System.Data.DataColumn("家族手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家族手当)
            Me.column業務手当 = New Global.System.Data.DataColumn("業務手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務手当)
            Me.columnaaa = New Global.System.Data.DataColumn("aaa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaaa)
            Me.columnbbb = New Global.System.Data.DataColumn("bbb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbbb)
            Me.columnccc = New Global.System.Data.DataColumn("ccc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccc)
            Me.columnddd = New Global.System.Data.DataColumn("ddd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnddd)
            Me.columneee = New Global.System.Data.DataColumn("eee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneee)
            Me.columnfff = New Global.System.Data.DataColumn("fff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfff)
            Me.column課税分交通費 = New Global.System.Data.DataColumn("課税分交通費", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税分交通費)
            Me.column基本給及び諸手当の合計 = New Global.System.Data.DataColumn("基本給及び諸手当の合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給及び諸手当の合計)
            Me.column非課税分交通費 = New Global.System.Data.DataColumn("非課税分交通費", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column非課税分交通費)
            Me.columnその他の非課税分 = New Global.System.Data.DataColumn("その他の非課税分", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の非課税分)
            Me.column非課税分賃金額の合計 = New Global.System.Data.DataColumn("非課税分賃金額の合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column非課税分賃金額の合計)
            Me.column総支給額 = New Global.System.Data.DataColumn("総支給額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総支給額)
            Me.column健康保険料 = New Global.System.Data.DataColumn("健康保険料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険料)
            Me.column介護保険料 = New Global.System.Data.DataColumn("介護保険料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険料)
            Me.column厚生年金保険料 = New Global.System.Data.DataColumn("厚生年金保険料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厚生年金保険料)
            Me.column雇用保険料 = New Global.System.Data.DataColumn("雇用保険料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険料)
            Me.column社会保険料調整額 = New Global.System.Data.DataColumn("社会保険料調整額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社会保険料調整額)
            Me.column社会保険料控除額の合計 = New Global.System.Data.DataColumn("社会保険料控除額の合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社会保険料控除額の合計)
            Me.column課税対象額 = New Global.System.Data.DataColumn("課税対象額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税対象額)
            Me.column源泉所得税 = New Global.System.Data.DataColumn("源泉所得税", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column源泉所得税)
            Me.column住民税第1回目 = New Global.System.Data.DataColumn("住民税第1回目", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住民税第1回目)
            Me.column住民税第2回目以降 = New Global.System.Data.DataColumn("住民税第2回目以降", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住民税第2回目以降)
            Me.columnggg = New Global.System.Data.DataColumn("ggg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnggg)
            Me.columnhhh = New Global.System.Data.DataColumn("hhh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhhh)
            Me.column積立金 = New Global.System.Data.DataColumn("積立金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column積立金)
            Me.column税金等控除額の合計 = New Global.System.Data.DataColumn("税金等控除額の合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税金等控除額の合計)
            Me.column総控除額 = New Global.System.Data.DataColumn("総控除額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総控除額)
            Me.column税還付 = New Global.System.Data.DataColumn("税還付", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税還付)
            Me.column年末調整不足額 = New Global.System.Data.DataColumn("年末調整不足額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年末調整不足額)
            Me.column差引支給額 = New Global.System.Data.DataColumn("差引支給額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column差引支給額)
            Me.column前職分給与 = New Global.System.Data.DataColumn("前職分給与", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前職分給与)
            Me.column前職分社会保険 = New Global.System.Data.DataColumn("前職分社会保険", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前職分社会保険)
            Me.column前職分所得税 = New Global.System.Data.DataColumn("前職分所得税", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前職分所得税)
            Me.column実施年月 = New Global.System.Data.DataColumn("実施年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実施年月)
            Me.column実施年月.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New給与Row() As 給与Row
            Return CType(Me.NewRow,給与Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 給与Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(給与Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 給与RowChanged(Me, New 給与RowChangeEvent(CType(e.Row,給与Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 給与RowChanging(Me, New 給与RowChangeEvent(CType(e.Row,給与Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 給与RowDeleted(Me, New 給与RowChangeEvent(CType(e.Row,給与Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 給与RowDeleting(Me, New 給与RowChangeEvent(CType(e.Row,給与Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove給与Row(ByVal row As 給与Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
