Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与年調関連DataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与賞与年調関連Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与総額8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与総額8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 階差1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階差1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 階差2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階差2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 階差3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階差3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 同一階差の最小値1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同一階差の最小値1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 同一階差の最小値2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同一階差の最小値2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 同一階差の最小値3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同一階差の最小値3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 給与賞与年調関連Row
            Get
                Return CType(Me.Rows(index),給与賞与年調関連Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与年調関連RowChanging As 給与賞与年調関連RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与年調関連RowChanged As 給与賞与年調関連RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与年調関連RowDeleting As 給与賞与年調関連RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与年調関連RowDeleted As 給与賞与年調関連RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add給与賞与年調関連Row(ByVal row As 給与賞与年調関連Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add給与賞与年調関連Row( _
                    ByVal 介護保険第2号被保険者該当健康保険料率 As Double,  _
                    ByVal 介護保険第2号被保険者非該当健康保険料率 As Double,  _
                    ByVal 介護保険料率 As Double,  _
                    ByVal 厚生年金保険料率 As Double,  _
                    ByVal 雇用保険料率 As Double,  _
                    ByVal 雇用保険料率社員負担分 As Double,  _
                    ByVal 支払った生命保険料1 As Integer,  _
                    ByVal 支払った生命保険料2 As Integer,  _
                    ByVal 支払った生命保険料3 As Integer,  _
                    ByVal 支払った生命保険料4 As Integer,  _
                    ByVal 支払った生命保険料5 As Integer,  _
                    ByVal 支払った生命保険料6 As Integer,  _
                    ByVal 生命保険料控除額1 As Double,  _
                    ByVal 生命保険料控除額2 As Integer,  _
                    ByVal 生命保険料控除額3 As Double,  _
                    ByVal 生命保険料控除額4 As Integer,  _
                    ByVal 生命保険料控除額5 As Integer,  _
                    ByVal 支払った損害保険料1 As Integer,  _
                    ByVal 支払った損害保険料2 As Integer,  _
                    ByVal 支払った損害保険料3 As Integer,  _
                    ByVal 支払った損害保険料4 As Integer,  _
                    ByVal 支払った損害保険料5 As Integer,  _
                    ByVal 支払った損害保険料6 As Integer,  _
                    ByVal 支払った損害保険料7 As Integer,  _
                    ByVal 支払った損害保険料8 As Integer,  _
                    ByVal 短期損害保険料控除額1 As Double,  _
                    ByVal 短期損害保険料控除額2 As Integer,  _
                    ByVal 短期損害保険料控除額3 As Integer,  _
                    ByVal 長期損害保険料控除額1 As Double,  _
                    ByVal 長期損害保険料控除額2 As Integer,  _
                    ByVal 長期損害保険料控除額3 As Integer,  _
                    ByVal 居住の用に供した日1 As String,  _
                    ByVal 居住の用に供した日2 As String,  _
                    ByVal 居住の用に供した日3 As String,  _
                    ByVal 居住の用に供した日4 As String,  _
                    ByVal 居住の用に供した日5 As String,  _
                    ByVal 居住の用に供した日6 As String,  _
                    ByVal 居住の用に供した日7 As String,  _
                    ByVal 居住の用に供した日8 As String,  _
                    ByVal 居住の用に供した日9 As String,  _
                    ByVal 居住の用に供した日10 As String,  _
                    ByVal 居住の用に供した日11 As String,  _
                    ByVal 居住の用に供した日12 As String,  _
                    ByVal 控除率1 As Double,  _
                    ByVal 控除率2 As Double,  _
                    ByVal 控除率3 As Double,  _
                    ByVal 控除率4 As Double,  _
                    ByVal 控除率5 As Double,  _
                    ByVal 控除率6 As Double,  _
                    ByVal 控除率7 As Double,  _
                    ByVal 控除率8 As Double,  _
                    ByVal 控除率9 As Double,  _
                    ByVal 控除率10 As Double,  _
                    ByVal 控除率11 As Double,  _
                    ByVal 控除率12 As Double,  _
                    ByVal 控除限度額1 As Integer,  _
                    ByVal 控除限度額2 As Double,  _
                    ByVal 控除限度額3 As Integer,  _
                    ByVal 控除限度額4 As Integer,  _
                    ByVal 控除限度額5 As Integer,  _
                    ByVal 控除限度額6 As Integer,  _
                    ByVal 控除限度額7 As Integer,  _
                    ByVal 控除限度額8 As Integer,  _
                    ByVal 控除限度額9 As Integer,  _
                    ByVal 控除限度額10 As Double,  _
                    ByVal 控除限度額11 As Double,  _
                    ByVal 控除限度額12 As Integer,  _
                    ByVal 所得要件 As Integer,  _
                    ByVal 床面積要件 As Integer,  _
                    ByVal 住宅借金制度実施年 As String,  _
                    ByVal 年調給与額1 As Integer,  _
                    ByVal 年調給与額2 As Integer,  _
                    ByVal 年調給与額3 As Integer,  _
                    ByVal 年調給与額4 As Integer,  _
                    ByVal 年調給与額5 As Integer,  _
                    ByVal 年調給与額6 As Integer,  _
                    ByVal 年調給与額7 As Integer,  _
                    ByVal 年調給与額8 As Integer,  _
                    ByVal 年調給与額9 As Integer,  _
                    ByVal 年調給与額10 As Integer,  _
                    ByVal 年調給与額11 As Integer,  _
                    ByVal 年調給与額12 As Integer,  _
                    ByVal 年調給与額13 As Integer,  _
                    ByVal 年調給与額14 As Integer,  _
                    ByVal 年調給与額15 As Integer,  _
                    ByVal 年調給与額16 As Integer,  _
                    ByVal 年調給与額17 As Integer,  _
                    ByVal 年調給与額18 As Integer,  _
                    ByVal 年調給与額19 As Integer,  _
                    ByVal 年調給与額20 As Integer,  _
                    ByVal 年調給与額21 As Integer,  _
                    ByVal 年調給与額22 As Integer,  _
                    ByVal _計算式_1 As Integer,  _
                    ByVal _計算式_2 As Integer,  _
                    ByVal _計算式_3 As Integer,  _
                    ByVal _計算式_4 As Integer,  _
                    ByVal _計算式_5 As Integer,  _
                    ByVal _計算式_6 As Integer,  _
                    ByVal _計算式_7 As Integer,  _
                    ByVal _計算式_8 As Integer,  _
                    ByVal _計算式_9 As Integer,  _
                    ByVal 計算式1 As Integer,  _
                    ByVal 計算式2 As Integer,  _
                    ByVal 計算式3 As Integer,  _
                    ByVal 計算式4 As Integer,  _
                    ByVal 計算式5 As Integer,  _
                    ByVal 計算式6 As Integer,  _
                    ByVal 計算式7 As Integer,  _
                    ByVal 計算式8 As Integer,  _
                    ByVal 計算式9 As Integer,  _
                    ByVal 給与総額1 As Integer,  _
                    ByVal 給与総額2 As Integer,  _
                    ByVal 給与総額3 As Integer,  _
                    ByVal 給与総額4 As Integer,  _
                    ByVal 給与総額5 As Integer,  _
                    ByVal 給与総額6 As Integer,  _
                    ByVal 給与総額7 As Integer,  _
                    ByVal 給与総額8 As Integer,  _
                    ByVal 階差1 As Integer,  _
                    ByVal 階差2 As Integer,  _
                    ByVal 階差3 As Integer,  _
                    ByVal 同一階差の最小値1 As Integer,  _
                    ByVal 同一階差の最小値2 As Integer,  _
                    ByVal 同一階差の最小値3 As Integer) As 給与賞与年調関連Row
            Dim row給与賞与年調関連Row As 給与賞与年調関連Row = CType(Me.NewRow,給与賞与年調関連Row)
            Dim columnValuesArray() As Object = New Object() {介護保険第2号被保険者該当健康保険料率, 介護保険第2号被保険者非該当健康保険料率, 介護保険料率, 厚生年金保険料率, 雇用保険料率, 雇用保険料率社員負担分, 支払った生命保険料1, 支払った生命保険料2, 支払った生命保険料3, 支払った生命保険料4, 支払った生命保険料5, 支払った生命保険料6, 生命保険料控除額1, 生命保険料控除額2, 生命保険料控除額3, 生命保険料控除額4, 生命保険料控除額5, 支払った損害保険料1, 支払った損害保険料2, 支払った損害保険料3, 支払った損害保険料4, 支払った損害保険料5, 支払った損害保険料6, 支払った損害保険料7, 支払った損害保険料8, 短期損害保険料控除額1, 短期損害保険料控除額2, 短期損害保険料控除額3, 長期損害保険料控除額1, 長期損害保険料控除額2, 長期損害保険料控除額3, 居住の用に供した日1, 居住の用に供した日2, 居住の用に供した日3, 居住の用に供した日4, 居住の用に供した日5, 居住の用に供した日6, 居住の用に供した日7, 居住の用に供した日8, 居住の用に供した日9, 居住の用に供した日10, 居住の用に供した日11, 居住の用に供した日12, 控除率1, 控除率2, 控除率3, 控除率4, 控除率5, 控除率6, 控除率7, 控除率8, 控除率9, 控除率10, 控除率11, 控除率12, 控除限度額1, 控除限度額2, 控除限度額3, 控除限度額4, 控除限度額5, 控除限度額6, 控除限度額7, 控除限度額8, 控除限度額9, 控除限度額10, 控除限度額11, 控除限度額12, 所得要件, 床面積要件, 住宅借金制度実施年, 年調給与額1, 年調給与額2, 年調給与額3, 年調給与額4, 年調給与額5, 年調給与額6, 年調給与額7, 年調給与額8, 年調給与額9, 年調給与額10, 年調給与額11, 年調給与額12, 年調給与額13, 年調給与額14, 年調給与額15, 年調給与額16, 年調給与額17, 年調給与額18, 年調給与額19, 年調給与額20, 年調給与額21, 年調給与額22, _計算式_1, _計算式_2, _計算式_3, _計算式_4, _計算式_5, _計算式_6, _計算式_7, _計算式_8, _計算式_9, 計算式1, 計算式2, 計算式3, 計算式4, 計算式5, 計算式6, 計算式7, 計算式8, 計算式9, 給与総額1, 給与総額2, 給与総額3, 給与総額4, 給与総額5, 給与総額6, 給与総額7, 給与総額8, 階差1, 階差2, 階差3, 同一階差の最小値1, 同一階差の最小値2, 同一階差の最小値3}
            row給与賞与年調関連Row.ItemArray = columnValuesArray
            Me.Rows.Add(row給与賞与年調関連Row)
            Return row給与賞与年調関連Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 給与賞与年調関連DataTable = CType(MyBase.Clone,給与賞与年調関連DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 給与賞与年調関連DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column介護保険第2号被保険者該当健康保険料率 = MyBase.Columns("介護保険第2号被保険者該当健康保険料率")
            Me.column介護保険第2号被保険者非該当健康保険料率 = MyBase.Columns("介護保険第2号被保険者非該当健康保険料率")
            Me.column介護保険料率 = MyBase.Columns("介護保険料率")
            Me.column厚生年金保険料率 = MyBase.Columns("厚生年金保険料率")
            Me.column雇用保険料率 = MyBase.Columns("雇用保険料率")
            Me.column雇用保険料率社員負担分 = MyBase.Columns("雇用保険料率社員負担分")
            Me.column支払った生命保険料1 = MyBase.Columns("支払った生命保険料1")
            Me.column支払った生命保険料2 = MyBase.Columns("支払った生命保険料2")
            Me.column支払った生命保険料3 = MyBase.Columns("支払った生命保険料3")
            Me.column支払った生命保険料4 = MyBase.Columns("支払った生命保険料4")
            Me.column支払った生命保険料5 = MyBase.Columns("支払った生命保険料5")
            Me.column支払った生命保険料6 = MyBase.Columns("支払った生命保険料6")
            Me.column生命保険料控除額1 = MyBase.Columns("生命保険料控除額1")
            Me.column生命保険料控除額2 = MyBase.Columns("生命保険料控除額2")
            Me.column生命保険料控除額3 = MyBase.Columns("生命保険料控除額3")
            Me.column生命保険料控除額4 = MyBase.Columns("生命保険料控除額4")
            Me.column生命保険料控除額5 = MyBase.Columns("生命保険料控除額5")
            Me.column支払った損害保険料1 = MyBase.Columns("支払った損害保険料1")
            Me.column支払った損害保険料2 = MyBase.Columns("支払った損害保険料2")
            Me.column支払った損害保険料3 = MyBase.Columns("支払った損害保険料3")
            Me.column支払った損害保険料4 = MyBase.Columns("支払った損害保険料4")
            Me.column支払った損害保険料5 = MyBase.Columns("支払った損害保険料5")
            Me.column支払った損害保険料6 = MyBase.Columns("支払った損害保険料6")
            Me.column支払った損害保険料7 = MyBase.Columns("支払った損害保険料7")
            Me.column支払った損害保険料8 = MyBase.Columns("支払った損害保険料8")
            Me.column短期損害保険料控除額1 = MyBase.Columns("短期損害保険料控除額1")
            Me.column短期損害保険料控除額2 = MyBase.Columns("短期損害保険料控除額2")
            Me.column短期損害保険料控除額3 = MyBase.Columns("短期損害保険料控除額3")
            Me.column長期損害保険料控除額1 = MyBase.Columns("長期損害保険料控除額1")
            Me.column長期損害保険料控除額2 = MyBase.Columns("長期損害保険料控除額2")
            Me.column長期損害保険料控除額3 = MyBase.Columns("長期損害保険料控除額3")
            Me.column居住の用に供した日1 = MyBase.Columns("居住の用に供した日1")
            Me.column居住の用に供した日2 = MyBase.Columns("居住の用に供した日2")
            Me.column居住の用に供した日3 = MyBase.Columns("居住の用に供した日3")
            Me.column居住の用に供した日4 = MyBase.Columns("居住の用に供した日4")
            Me.column居住の用に供した日5 = MyBase.Columns("居住の用に供した日5")
            Me.column居住の用に供した日6 = MyBase.Columns("居住の用に供した日6")
            Me.column居住の用に供した日7 = MyBase.Columns("居住の用に供した日7")
            Me.column居住の用に供した日8 = MyBase.Columns("居住の用に供した日8")
            Me.column居住の用に供した日9 = MyBase.Columns("居住の用に供した日9")
            Me.column居住の用に供した日10 = MyBase.Columns("居住の用に供した日10")
            Me.column居住の用に供した日11 = MyBase.Columns("居住の用に供した日11")
            Me.column居住の用に供した日12 = MyBase.Columns("居住の用に供した日12")
            Me.column控除率1 = MyBase.Columns("控除率1")
            Me.column控除率2 = MyBase.Columns("控除率2")
            Me.column控除率3 = MyBase.Columns("控除率3")
            Me.column控除率4 = MyBase.Columns("控除率4")
            Me.column控除率5 = MyBase.Columns("控除率5")
            Me.column控除率6 = MyBase.Columns("控除率6")
            Me.column控除率7 = MyBase.Columns("控除率7")
            Me.column控除率8 = MyBase.Columns("控除率8")
            Me.column控除率9 = MyBase.Columns("控除率9")
            Me.column控除率10 = MyBase.Columns("控除率10")
            Me.column控除率11 = MyBase.Columns("控除率11")
            Me.column控除率12 = MyBase.Columns("控除率12")
            Me.column控除限度額1 = MyBase.Columns("控除限度額1")
            Me.column控除限度額2 = MyBase.Columns("控除限度額2")
            Me.column控除限度額3 = MyBase.Columns("控除限度額3")
            Me.column控除限度額4 = MyBase.Columns("控除限度額4")
            Me.column控除限度額5 = MyBase.Columns("控除限度額5")
            Me.column控除限度額6 = MyBase.Columns("控除限度額6")
            Me.column控除限度額7 = MyBase.Columns("控除限度額7")
            Me.column控除限度額8 = MyBase.Columns("控除限度額8")
            Me.column控除限度額9 = MyBase.Columns("控除限度額9")
            Me.column控除限度額10 = MyBase.Columns("控除限度額10")
            Me.column控除限度額11 = MyBase.Columns("控除限度額11")
            Me.column控除限度額12 = MyBase.Columns("控除限度額12")
            Me.column所得要件 = MyBase.Columns("所得要件")
            Me.column床面積要件 = MyBase.Columns("床面積要件")
            Me.column住宅借金制度実施年 = MyBase.Columns("住宅借金制度実施年")
            Me.column年調給与額1 = MyBase.Columns("年調給与額1")
            Me.column年調給与額2 = MyBase.Columns("年調給与額2")
            Me.column年調給与額3 = MyBase.Columns("年調給与額3")
            Me.column年調給与額4 = MyBase.Columns("年調給与額4")
            Me.column年調給与額5 = MyBase.Columns("年調給与額5")
            Me.column年調給与額6 = MyBase.Columns("年調給与額6")
            Me.column年調給与額7 = MyBase.Columns("年調給与額7")
            Me.column年調給与額8 = MyBase.Columns("年調給与額8")
            Me.column年調給与額9 = MyBase.Columns("年調給与額9")
            Me.column年調給与額10 = MyBase.Columns("年調給与額10")
            Me.column年調給与額11 = MyBase.Columns("年調給与額11")
            Me.column年調給与額12 = MyBase.Columns("年調給与額12")
            Me.column年調給与額13 = MyBase.Columns("年調給与額13")
            Me.column年調給与額14 = MyBase.Columns("年調給与額14")
            Me.column年調給与額15 = MyBase.Columns("年調給与額15")
            Me.column年調給与額16 = MyBase.Columns("年調給与額16")
            Me.column年調給与額17 = MyBase.Columns("年調給与額17")
            Me.column年調給与額18 = MyBase.Columns("年調給与額18")
            Me.column年調給与額19 = MyBase.Columns("年調給与額19")
            Me.column年調給与額20 = MyBase.Columns("年調給与額20")
            Me.column年調給与額21 = MyBase.Columns("年調給与額21")
            Me.column年調給与額22 = MyBase.Columns("年調給与額22")
            Me._column計算式_1 = MyBase.Columns("計算式％1")
            Me._column計算式_2 = MyBase.Columns("計算式％2")
            Me._column計算式_3 = MyBase.Columns("計算式％3")
            Me._column計算式_4 = MyBase.Columns("計算式％4")
            Me._column計算式_5 = MyBase.Columns("計算式％5")
            Me._column計算式_6 = MyBase.Columns("計算式％6")
            Me._column計算式_7 = MyBase.Columns("計算式％7")
            Me._column計算式_8 = MyBase.Columns("計算式％8")
            Me._column計算式_9 = MyBase.Columns("計算式％9")
            Me.column計算式1 = MyBase.Columns("計算式1")
            Me.column計算式2 = MyBase.Columns("計算式2")
            Me.column計算式3 = MyBase.Columns("計算式3")
            Me.column計算式4 = MyBase.Columns("計算式4")
            Me.column計算式5 = MyBase.Columns("計算式5")
            Me.column計算式6 = MyBase.Columns("計算式6")
            Me.column計算式7 = MyBase.Columns("計算式7")
            Me.column計算式8 = MyBase.Columns("計算式8")
            Me.column計算式9 = MyBase.Columns("計算式9")
            Me.column給与総額1 = MyBase.Columns("給与総額1")
            Me.column給与総額2 = MyBase.Columns("給与総額2")
            Me.column給与総額3 = MyBase.Columns("給与総額3")
            Me.column給与総額4 = MyBase.Columns("給与総額4")
            Me.column給与総額5 = MyBase.Columns("給与総額5")
            Me.column給与総額6 = MyBase.Columns("給与総額6")
            Me.column給与総額7 = MyBase.Columns("給与総額7")
            Me.column給与総額8 = MyBase.Columns("給与総額8")
            Me.column階差1 = MyBase.Columns("階差1")
            Me.column階差2 = MyBase.Columns("階差2")
            Me.column階差3 = MyBase.Columns("階差3")
            Me.column同一階差の最小値1 = MyBase.Columns("同一階差の最小値1")
            Me.column同一階差の最小値2 = MyBase.Columns("同一階差の最小値2")
            Me.column同一階差の最小値3 = MyBase.Columns("同一階差の最小値3")
        End Sub
        
    End Class
    
End Class
