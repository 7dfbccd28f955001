Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収税額DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収税額Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _給与所得控除の額_5Column() As Global.System.Data.DataColumn
            Get
                Return Me._column給与所得控除の額_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除の額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除の額1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除の額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除の額2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除の額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除の額3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除の額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除の額4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除の額5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除の額5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 別表第二1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column別表第二1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 別表第二2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column別表第二2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 別表第二3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column別表第二3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以上6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以上6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以下1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以下1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以下2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以下2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以下3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以下3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以下4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以下4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B以下5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB以下5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_2Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_3Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_5Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _税額の算式_6Column() As Global.System.Data.DataColumn
            Get
                Return Me._column税額の算式_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税額の算式1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税額の算式1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税額の算式2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税額の算式2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税額の算式3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税額の算式3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税額の算式4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税額の算式4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税額の算式5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税額の算式5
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As 源泉徴収税額Row
            Get
                Return CType(Me.Rows(index),源泉徴収税額Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収税額RowChanging As 源泉徴収税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収税額RowChanged As 源泉徴収税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収税額RowDeleting As 源泉徴収税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収税額RowDeleted As 源泉徴収税額RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add源泉徴収税額Row(ByVal row As 源泉徴収税額Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add源泉徴収税額Row( _
                    ByVal A以上1 As Integer,  _
                    ByVal A以上2 As Integer,  _
                    ByVal A以上3 As Integer,  _
                    ByVal A以上4 As Integer,  _
                    ByVal A以上5 As Integer,  _
                    ByVal A以下1 As Integer,  _
                    ByVal A以下2 As Integer,  _
                    ByVal A以下3 As Integer,  _
                    ByVal A以下4 As Integer,  _
                    ByVal A以下5 As Integer,  _
                    ByVal _給与所得控除の額_1 As Integer,  _
                    ByVal _給与所得控除の額_2 As Integer,  _
                    ByVal _給与所得控除の額_3 As Integer,  _
                    ByVal _給与所得控除の額_4 As Integer,  _
                    ByVal _給与所得控除の額_5 As Integer,  _
                    ByVal 給与所得控除の額1 As Integer,  _
                    ByVal 給与所得控除の額2 As Integer,  _
                    ByVal 給与所得控除の額3 As Integer,  _
                    ByVal 給与所得控除の額4 As Integer,  _
                    ByVal 給与所得控除の額5 As Integer,  _
                    ByVal 別表第二1 As Integer,  _
                    ByVal 別表第二2 As Integer,  _
                    ByVal 別表第二3 As Integer,  _
                    ByVal B以上1 As Integer,  _
                    ByVal B以上2 As Integer,  _
                    ByVal B以上3 As Integer,  _
                    ByVal B以上4 As Integer,  _
                    ByVal B以上5 As Integer,  _
                    ByVal B以上6 As Integer,  _
                    ByVal B以下1 As Integer,  _
                    ByVal B以下2 As Integer,  _
                    ByVal B以下3 As Integer,  _
                    ByVal B以下4 As Integer,  _
                    ByVal B以下5 As Integer,  _
                    ByVal _税額の算式_1 As Integer,  _
                    ByVal _税額の算式_2 As Integer,  _
                    ByVal _税額の算式_3 As Integer,  _
                    ByVal _税額の算式_4 As Integer,  _
                    ByVal _税額の算式_5 As Integer,  _
                    ByVal _税額の算式_6 As Integer,  _
                    ByVal 税額の算式1 As Integer,  _
                    ByVal 税額の算式2 As Integer,  _
                    ByVal 税額の算式3 As Integer,  _
                    ByVal 税額の算式4 As Integer,  _
                    ByVal 税額の算式5 As Integer) As 源泉徴収税額Row
            Dim row As 源泉徴収税額Row = CType(Me.NewRow,源泉徴収税額Row)
            Dim columnValuesArray() As Object = New Object() {A以上1, A以上2, A以上3, A以上4, A以上5, A以下1, A以下2, A以下3, A以下4, A以下5, _給与所得控除の額_1, _給与所得控除の額_2, _給与所得控除の額_3, _給与所得控除の額_4, _給与所得控除の額_5, 給与所得控除の額1, 給与所得控除の額2, 給与所得控除の額3, 給与所得控除の額4, 給与所得控除の額5, 別表第二1, 別表第二2, 別表第二3, B以上1, B以上2, B以上3, B以上4, B以上5, B以上6, B以下1, B以下2, B以下3, B以下4, B以下5, _税額の算式_1, _税額の算式_2, _税額の算式_3, _税額の算式_4, _税額の算式_5, _税額の算式_6, 税額の算式1, 税額の算式2, 税額の算式3, 税額の算式4, 税額の算式5}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 源泉徴収税額DataTable = CType(MyBase.Clone,源泉徴収税額DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 源泉徴収税額DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnA以上1 = MyBase.Columns("A以上1")
            Me.columnA以上2 = MyBase.Columns("A以上2")
            Me.columnA以上3 = MyBase.Columns("A以上3")
            Me.columnA以上4 = MyBase.Columns("A以上4")
            Me.columnA以上5 = MyBase.Columns("A以上5")
            Me.columnA以下1 = MyBase.Columns("A以下1")
            Me.columnA以下2 = MyBase.Columns("A以下2")
            Me.columnA以下3 = MyBase.Columns("A以下3")
            Me.columnA以下4 = MyBase.Columns("A以下4")
            Me.columnA以下5 = MyBase.Columns("A以下5")
            Me._column給与所得控除の額_1 = MyBase.Columns("給与所得控除の額％1")
            Me._column給与所得控除の額_2 = MyBase.Columns("給与所得控除の額％2")
            Me._column給与所得控除の額_3 = MyBase.Columns("給与所得控除の額％3")
            Me._column給与所得控除の額_4 = MyBase.Columns("給与所得控除の額％4")
            Me._column給与所得控除の額_5 = MyBase.Columns("給与所得控除の額％5")
            Me.column給与所得控除の額1 = MyBase.Columns("給与所得控除の額1")
            Me.column給与所得控除の額2 = MyBase.Columns("給与所得控除の額2")
            Me.column給与所得控除の額3 = MyBase.Columns("給与所得控除の額3")
            Me.column給与所得控除の額4 = MyBase.Columns("給与所得控除の額4")
            Me.column給与所得控除の額5 = MyBase.Columns("給与所得控除の額5")
            Me.column別表第二1 = MyBase.Columns("別表第二1")
            Me.column別表第二2 = MyBase.Columns("別表第二2")
            Me.column別表第二3 = MyBase.Columns("別表第二3")
            Me.columnB以上1 = MyBase.Columns("B以上1")
            Me.columnB以上2 = MyBase.Columns("B以上2")
            Me.columnB以上3 = MyBase.Columns("B以上3")
            Me.columnB以上4 = MyBase.Columns("B以上4")
            Me.columnB以上5 = MyBase.Columns("B以上5")
            Me.columnB以上6 = MyBase.Columns("B以上6")
            Me.columnB以下1 = MyBase.Columns("B以下1")
            Me.columnB以下2 = MyBase.Columns("B以下2")
            Me.columnB以下3 = MyBase.Columns("B以下3")
            Me.columnB以下4 = MyBase.Columns("B以下4")
            Me.columnB以下5 = MyBase.Columns("B以下5")
            Me._column税額の算式_1 = MyBase.Columns("税額の算式％1")
            Me._column税額の算式_2 = MyBase.Columns("税額の算式％2")
            Me._column税額の算式_3 = MyBase.Columns("税額の算式％3")
            Me._column税額の算式_4 = MyBase.Columns("税額の算式％4")
            Me._column税額の算式_5 = MyBase.Columns("税額の算式％5")
            Me._column税額の算式_6 = MyBase.Columns("税額の算式％6")
            Me.column税額の算式1 = MyBase.Columns("税額の算式1")
            Me.column税額の算式2 = MyBase.Columns("税額の算式2")
            Me.column税額の算式3 = MyBase.Columns("税額の算式3")
            Me.column税額の算式4 = MyBase.Columns("税額の算式4")
            Me.column税額の算式5 = MyBase.Columns("税額の算式5")
        End Sub
        
    End Class
    
End Class
