Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与下期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_賞与下期Row)
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column所属コード As Global.System.Data.DataColumn
        
        Private column健康保険厚生年金の加入 As Global.System.Data.DataColumn
        
        Private column介護保険40歳以上65歳未満に該当 As Global.System.Data.DataColumn
        
        Private column雇用保険の加入 As Global.System.Data.DataColumn
        
        Private column扶養家族数 As Global.System.Data.DataColumn
        
        Private column前月の課税対象額 As Global.System.Data.DataColumn
        
        Private column所得税率 As Global.System.Data.DataColumn
        
        Private column賞与額 As Global.System.Data.DataColumn
        
        Private column賞与及び諸手当の合計 As Global.System.Data.DataColumn
        
        Private columnその他の非課税分 As Global.System.Data.DataColumn
        
        Private column非課税額計 As Global.System.Data.DataColumn
        
        Private column総支給額 As Global.System.Data.DataColumn
        
        Private column健康保険料 As Global.System.Data.DataColumn
        
        Private column介護保険料 As Global.System.Data.DataColumn
        
        Private column厚生年金保険料 As Global.System.Data.DataColumn
        
        Private column雇用保険料 As Global.System.Data.DataColumn
        
        Private column社会保険料調整額 As Global.System.Data.DataColumn
        
        Private column社会保険料控除額の合計 As Global.System.Data.DataColumn
        
        Private column課税対象額 As Global.System.Data.DataColumn
        
        Private column源泉所得税 As Global.System.Data.DataColumn
        
        Private column住民税 As Global.System.Data.DataColumn
        
        Private column税金等控除額の合計 As Global.System.Data.DataColumn
        
        Private column総控除額 As Global.System.Data.DataColumn
        
        Private column税還付 As Global.System.Data.DataColumn
        
        Private column年末調整不足額 As Global.System.Data.DataColumn
        
        Private column差引支給額 As Global.System.Data.DataColumn
        
        Private column就業日数 As Global.System.Data.DataColumn
        
        Private column出勤日数 As Global.System.Data.DataColumn
        
        Private column有給休暇日数 As Global.System.Data.DataColumn
        
        Private column特別日数 As Global.System.Data.DataColumn
        
        Private column欠勤日数 As Global.System.Data.DataColumn
        
        Private column遅刻日数 As Global.System.Data.DataColumn
        
        Private column代休日数 As Global.System.Data.DataColumn
        
        Private column出勤時間 As Global.System.Data.DataColumn
        
        Private column残業時間 As Global.System.Data.DataColumn
        
        Private column深夜残業時間 As Global.System.Data.DataColumn
        
        Private column休日出勤時間 As Global.System.Data.DataColumn
        
        Private column賞与月1 As Global.System.Data.DataColumn
        
        Private column賞与月2 As Global.System.Data.DataColumn
        
        Private column賞与月3 As Global.System.Data.DataColumn
        
        Private column賞与月4 As Global.System.Data.DataColumn
        
        Private column支給年月 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 有給休暇日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有給休暇日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特別日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 欠勤日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column欠勤日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 遅刻日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column遅刻日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 代休日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代休日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 残業時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column残業時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 深夜残業時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column深夜残業時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 休日出勤時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column休日出勤時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与月1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与月1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与月2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与月2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与月3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与月3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与月4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与月4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 支給年月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支給年月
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_賞与下期Row
            Get
                Return CType(Me.Rows(index),Q_賞与下期Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与下期RowChanging As Q_賞与下期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与下期RowChanged As Q_賞与下期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与下期RowDeleting As Q_賞与下期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与下期RowDeleted As Q_賞与下期RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_賞与下期Row(ByVal row As Q_賞与下期Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_賞与下期Row( _
                    ByVal WoID As Integer,  _
                    ByVal 所属コード As Integer,  _
                    ByVal 健康保険厚生年金の加入 As Boolean,  _
                    ByVal 介護保険40歳以上65歳未満に該当 As Boolean,  _
                    ByVal 雇用保険の加入 As Boolean,  _
                    ByVal 扶養家族数 As Integer,  _
                    ByVal 前月の課税対象額 As Decimal,  _
                    ByVal 所得税率 As Double,  _
                    ByVal 賞与額 As Decimal,  _
                    ByVal 賞与及び諸手当の合計 As Decimal,  _
                    ByVal その他の非課税分 As Decimal,  _
                    ByVal 非課税額計 As Decimal,  _
                    ByVal 総支給額 As Decimal,  _
                    ByVal 健康保険料 As Decimal,  _
                    ByVal 介護保険料 As Decimal,  _
                    ByVal 厚生年金保険料 As Decimal,  _
                    ByVal 雇用保険料 As Decimal,  _
                    ByVal 社会保険料調整額 As Decimal,  _
                    ByVal 社会保険料控除額の合計 As Decimal,  _
                    ByVal 課税対象額 As Decimal,  _
                    ByVal 源泉所得税 As Decimal,  _
                    ByVal 住民税 As Decimal,  _
                    ByVal 税金等控除額の合計 As Decimal,  _
                    ByVal 総控除額 As Decimal,  _
                    ByVal 税還付 As Decimal,  _
                    ByVal 年末調整不足額 As Decimal,  _
                    ByVal 差引支給額 As Decimal,  _
                    ByVal 就業日数 As Integer,  _
                    ByVal 出勤日数 As Integer,  _
                    ByVal 有給休暇日数 As Integer,  _
                    ByVal 特別日数 As Integer,  _
                    ByVal 欠勤日数 As Integer,  _
                    ByVal 遅刻日数 As Integer,  _
                    ByVal 代休日数 As Integer,  _
                    ByVal 出勤時間 As Integer,  _
                    ByVal 残業時間 As Integer,  _
                    ByVal 深夜残業時間 As Integer,  _
                    ByVal 休日出勤時間 As Integer,  _
                    ByVal 賞与月1 As Integer,  _
                    ByVal 賞与月2 As Integer,  _
                    ByVal 賞与月3 As Integer,  _
                    ByVal 賞与月4 As Integer,  _
                    ByVal 支給年月 As String) As Q_賞与下期Row
            Dim rowQ_賞与下期Row As Q_賞与下期Row = CType(Me.NewRow,Q_賞与下期Row)
            Dim columnValuesArray() As Object = New Object() {WoID, 所属コード, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, 前月の課税対象額, 所得税率, 賞与額, 賞与及び諸手当の合計, その他の非課税分, 非課税額計, 総支給額, 健康保険料, 介護保険料, 厚生年金保険料, 雇用保険料, 社会保険料調整額, 社会保険料控除額の合計, 課税対象額, 源泉所得税, 住民税, 税金等控除額の合計, 総控除額, 税還付, 年末調整不足額, 差引支給額, 就業日数, 出勤日数, 有給休暇日数, 特別日数, 欠勤日数, 遅刻日数, 代休日数, 出勤時間, 残業時間, 深夜残業時間, 休日出勤時間, 賞与月1, 賞与月2, 賞与月3, 賞与月4, 支給年月}
            rowQ_賞与下期Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_賞与下期Row)
            Return rowQ_賞与下期Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_賞与下期DataTable = CType(MyBase.Clone,Q_賞与下期DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_賞与下期DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column所属コード = MyBase.Columns("所属コード")
            Me.column健康保険厚生年金の加入 = MyBase.Columns("健康保険厚生年金の加入")
            Me.column介護保険40歳以上65歳未満に該当 = MyBase.Columns("介護保険40歳以上65歳未満に該当")
            Me.column雇用保険の加入 = MyBase.Columns("雇用保険の加入")
            Me.column扶養家族数 = MyBase.Columns("扶養家族数")
            Me.column前月の課税対象額 = MyBase.Columns("前月の課税対象額")
            Me.column所得税率 = MyBase.Columns("所得税率")
            Me.column賞与額 = MyBase.Columns("賞与額")
            Me.column賞与及び諸手当の合計 = MyBase.Columns("賞与及び諸手当の合計")
            Me.columnその他の非課税分 = MyBase.Columns("その他の非課税分")
            Me.column非課税額計 = MyBase.Columns("非課税額計")
            Me.column総支給額 = MyBase.Columns("総支給額")
            Me.column健康保険料 = MyBase.Columns("健康保険料")
            Me.column介護保険料 = MyBase.Columns("介護保険料")
            Me.column厚生年金保険料 = MyBase.Columns("厚生年金保険料")
            Me.column雇用保険料 = MyBase.Columns("雇用保険料")
            Me.column社会保険料調整額 = MyBase.Columns("社会保険料調整額")
            Me.column社会保険料控除額の合計 = MyBase.Columns("社会保険料控除額の合計")
            Me.column課税対象額 = MyBase.Columns("課税対象額")
            Me.column源泉所得税 = MyBase.Columns("源泉所得税")
            Me.column住民税 = MyBase.Columns("住民税")
            Me.column税金等控除額の合計 = MyBase.Columns("税金等控除額の合計")
            Me.column総控除額 = MyBase.Columns("総控除額")
            Me.column税還付 = MyBase.Columns("税還付")
            Me.column年末調整不足額 = MyBase.Columns("年末調整不足額")
            Me.column差引支給額 = MyBase.Columns("差引支給額")
            Me.column就業日数 = MyBase.Columns("就業日数")
            Me.column出勤日数 = MyBase.Columns("出勤日数")
            Me.column有給休暇日数 = MyBase.Columns("有給休暇日数")
            Me.column特別日数 = MyBase.Columns("特別日数")
            Me.column欠勤日数 = MyBase.Columns("欠勤日数")
            Me.column遅刻日数 = MyBase.Columns("遅刻日数")
            Me.column代休日数 = MyBase.Columns("代休日数")
            Me.column出勤時間 = MyBase.Columns("出勤時間")
            Me.column残業時間 = MyBase.Columns("残業時間")
            Me.column深夜残業時間 = MyBase.Columns("深夜残業時間")
            Me.column休日出勤時間 = MyBase.Columns("休日出勤時間")
            Me.column賞与月1 = MyBase.Columns("賞与月1")
            Me.column賞与月2 = MyBase.Columns("賞与月2")
            Me.column賞与月3 = MyBase.Columns("賞与月3")
            Me.column賞与月4 = MyBase.Columns("賞与月4")
            Me.column支給年月 = MyBase.Columns("支給年月")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column所属コード = New Global.System.Data.DataColumn("所属コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属コード)
            Me.column健康保険厚生年金の加入 = New Global.System.Data.DataColumn("健康保険厚生年金の加入", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険厚生年金の加入)
            Me.column介護保険40歳以上65歳未満に該当 = New Global.System.Data.DataColumn("介護保険40歳以上65歳未満に該当", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険40歳以上65歳未満に該当)
            Me.column雇用保険の加入 = New Global.System.Data.DataColumn("雇用保険の加入", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険の加入)
            Me.column扶養家族数 = New Global.System.Data.DataColumn("扶養家族数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養家族数)
            Me.column前月の課税対象額 = New Global.System.Data.DataColumn("前月の課税対象額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前月の課税対象額)
            Me.column所得税率 = New Global.System.Data.DataColumn("所得税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所得税率)
            Me.column賞与額 = New Global.System.Data.DataColumn("賞与額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与額)
            Me.column賞与及び諸手当の合計 = New Global.System.Data.DataColumn("賞与及び諸手当の合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与及び諸手当の合計)
            Me.columnその他の非課税分 = New Global.System.Data.DataColumn("その他の非課税分", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の非課税分)
            Me.column非課税額計 = New Global.System.Data.DataColumn("非課税額計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column非課税額計)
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
            Me.column住民税 = New Global.System.Data.DataColumn("住民税", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住民税)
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
            Me.column就業日数 = New Global.System.Data.DataColumn("就業日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column就業日数)
            Me.column出勤日数 = New Global.System.Data.DataColumn("出勤日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日数)
            Me.column有給休暇日数 = New Global.System.Data.DataColumn("有給休暇日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有給休暇日数)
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
            Me.column残業時間 = New Global.System.Data.DataColumn("残業時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column残業時間)
            Me.column深夜残業時間 = New Global.System.Data.DataColumn("深夜残業時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column深夜残業時間)
            Me.column休日出勤時間 = New Global.System.Data.DataColumn("休日出勤時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column休日出勤時間)
            Me.column賞与月1 = New Global.System.Data.DataColumn("賞与月1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与月1)
            Me.column賞与月2 = New Global.System.Data.DataColumn("賞与月2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与月2)
            Me.column賞与月3 = New Global.System.Data.DataColumn("賞与月3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与月3)
            Me.column賞与月4 = New Global.System.Data.DataColumn("賞与月4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与月4)
            Me.column支給年月 = New Global.System.Data.DataColumn("支給年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支給年月)
            Me.column支給年月.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQ_賞与下期Row() As Q_賞与下期Row
            Return CType(Me.NewRow,Q_賞与下期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_賞与下期Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_賞与下期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_賞与下期RowChanged(Me, New Q_賞与下期RowChangeEvent(CType(e.Row,Q_賞与下期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_賞与下期RowChanging(Me, New Q_賞与下期RowChangeEvent(CType(e.Row,Q_賞与下期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_賞与下期RowDeleted(Me, New Q_賞与下期RowChangeEvent(CType(e.Row,Q_賞与下期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_賞与下期RowDeleting(Me, New Q_賞与下期RowChangeEvent(CType(e.Row,Q_賞与下期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_賞与下期Row(ByVal row As Q_賞与下期Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
