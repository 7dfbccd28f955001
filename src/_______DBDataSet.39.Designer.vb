Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 住宅借入金特別控除DataTable
        Inherits Global.System.Data.TypedTableBase(Of 住宅借入金特別控除Row)
        
        Private column居住の用に供した日1_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日1_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日2_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日2_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日3_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日3_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日4_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日4_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日5_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日5_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日6_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日6_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日7_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日7_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日8_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日8_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日9_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日9_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日10_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日10_2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日11_1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日11_2 As Global.System.Data.DataColumn
        
        Private column控除率1 As Global.System.Data.DataColumn
        
        Private column控除率2 As Global.System.Data.DataColumn
        
        Private column控除率3 As Global.System.Data.DataColumn
        
        Private column控除率4 As Global.System.Data.DataColumn
        
        Private column控除率5 As Global.System.Data.DataColumn
        
        Private column控除率6 As Global.System.Data.DataColumn
        
        Private column控除率7 As Global.System.Data.DataColumn
        
        Private column控除率8 As Global.System.Data.DataColumn
        
        Private column控除率9 As Global.System.Data.DataColumn
        
        Private column控除率10 As Global.System.Data.DataColumn
        
        Private column控除率11 As Global.System.Data.DataColumn
        
        Private column控除率12 As Global.System.Data.DataColumn
        
        Private column控除率13 As Global.System.Data.DataColumn
        
        Private column控除率14 As Global.System.Data.DataColumn
        
        Private column控除率15 As Global.System.Data.DataColumn
        
        Private column控除率16 As Global.System.Data.DataColumn
        
        Private column控除率17 As Global.System.Data.DataColumn
        
        Private column控除率18 As Global.System.Data.DataColumn
        
        Private column控除率19 As Global.System.Data.DataColumn
        
        Private column控除率20 As Global.System.Data.DataColumn
        
        Private column控除率21 As Global.System.Data.DataColumn
        
        Private column控除限度額1 As Global.System.Data.DataColumn
        
        Private column控除限度額2 As Global.System.Data.DataColumn
        
        Private column控除限度額3 As Global.System.Data.DataColumn
        
        Private column控除限度額4 As Global.System.Data.DataColumn
        
        Private column控除限度額5 As Global.System.Data.DataColumn
        
        Private column控除限度額6 As Global.System.Data.DataColumn
        
        Private column控除限度額7 As Global.System.Data.DataColumn
        
        Private column控除限度額8 As Global.System.Data.DataColumn
        
        Private column控除限度額9 As Global.System.Data.DataColumn
        
        Private column控除限度額10 As Global.System.Data.DataColumn
        
        Private column控除限度額11 As Global.System.Data.DataColumn
        
        Private column控除限度額12 As Global.System.Data.DataColumn
        
        Private column控除限度額13 As Global.System.Data.DataColumn
        
        Private column控除限度額14 As Global.System.Data.DataColumn
        
        Private column控除限度額15 As Global.System.Data.DataColumn
        
        Private column控除限度額16 As Global.System.Data.DataColumn
        
        Private column控除限度額17 As Global.System.Data.DataColumn
        
        Private column控除限度額18 As Global.System.Data.DataColumn
        
        Private column控除限度額19 As Global.System.Data.DataColumn
        
        Private column控除限度額20 As Global.System.Data.DataColumn
        
        Private column控除限度額21 As Global.System.Data.DataColumn
        
        Private column適用年度 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 住宅借入金特別控除RowChanging As 住宅借入金特別控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 住宅借入金特別控除RowChanged As 住宅借入金特別控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 住宅借入金特別控除RowDeleting As 住宅借入金特別控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 住宅借入金特別控除RowDeleted As 住宅借入金特別控除RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add住宅借入金特別控除Row( _
                    ByVal 居住の用に供した日1_1 As String,  _
                    ByVal 居住の用に供した日1_2 As String,  _
                    ByVal 居住の用に供した日2_1 As String,  _
                    ByVal 居住の用に供した日2_2 As String,  _
                    ByVal 居住の用に供した日3_1 As String,  _
                    ByVal 居住の用に供した日3_2 As String,  _
                    ByVal 居住の用に供した日4_1 As String,  _
                    ByVal 居住の用に供した日4_2 As String,  _
                    ByVal 居住の用に供した日5_1 As String,  _
                    ByVal 居住の用に供した日5_2 As String,  _
                    ByVal 居住の用に供した日6_1 As String,  _
                    ByVal 居住の用に供した日6_2 As String,  _
                    ByVal 居住の用に供した日7_1 As String,  _
                    ByVal 居住の用に供した日7_2 As String,  _
                    ByVal 居住の用に供した日8_1 As String,  _
                    ByVal 居住の用に供した日8_2 As String,  _
                    ByVal 居住の用に供した日9_1 As String,  _
                    ByVal 居住の用に供した日9_2 As String,  _
                    ByVal 居住の用に供した日10_1 As String,  _
                    ByVal 居住の用に供した日10_2 As String,  _
                    ByVal 居住の用に供した日11_1 As String,  _
                    ByVal 居住の用に供した日11_2 As String,  _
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
                    ByVal 控除率13 As Double,  _
                    ByVal 控除率14 As Double,  _
                    ByVal 控除率15 As Double,  _
                    ByVal 控除率16 As Double,  _
                    ByVal 控除率17 As Double,  _
                    ByVal 控除率18 As Double,  _
                    ByVal 控除率19 As Double,  _
                    ByVal 控除率20 As Double,  _
                    ByVal 控除率21 As Double,  _
                    ByVal 控除限度額1 As Double,  _
                    ByVal 控除限度額2 As Double,  _
                    ByVal 控除限度額3 As Double,  _
                    ByVal 控除限度額4 As Double,  _
                    ByVal 控除限度額5 As Double,  _
                    ByVal 控除限度額6 As Double,  _
                    ByVal 控除限度額7 As Double,  _
                    ByVal 控除限度額8 As Double,  _
                    ByVal 控除限度額9 As Double,  _
                    ByVal 控除限度額10 As Double,  _
                    ByVal 控除限度額11 As Double,  _
                    ByVal 控除限度額12 As Double,  _
                    ByVal 控除限度額13 As Double,  _
                    ByVal 控除限度額14 As Double,  _
                    ByVal 控除限度額15 As Double,  _
                    ByVal 控除限度額16 As Double,  _
                    ByVal 控除限度額17 As Double,  _
                    ByVal 控除限度額18 As Double,  _
                    ByVal 控除限度額19 As Double,  _
                    ByVal 控除限度額20 As Double,  _
                    ByVal 控除限度額21 As Double,  _
                    ByVal 適用年度 As String) As 住宅借入金特別控除Row
            Dim row住宅借入金特別控除Row As 住宅借入金特別控除Row = CType(Me.NewRow,住宅借入金特別控除Row)
            Dim columnValuesArray() As Object = New Object() {居住の用に供した日1_1, 居住の用に供した日1_2, 居住の用に供した日2_1, 居住の用に供した日2_2, 居住の用に供した日3_1, 居住の用に供した日3_2, 居住の用に供した日4_1, 居住の用に供した日4_2, 居住の用に供した日5_1, 居住の用に供した日5_2, 居住の用に供した日6_1, 居住の用に供した日6_2, 居住の用に供した日7_1, 居住の用に供した日7_2, 居住の用に供した日8_1, 居住の用に供した日8_2, 居住の用に供した日9_1, 居住の用に供した日9_2, 居住の用に供した日10_1, 居住の用に供した日10_2, 居住の用に供した日11_1, 居住の用に供した日11_2, 控除率1, 控除率2, 控除率3, 控除率4, 控除率5, 控除率6, 控除率7, 控除率8, 控除率9, 控除率10, 控除率11, 控除率12, 控除率13, 控除率14, 控除率15, 控除率16, 控除率17, 控除率18, 控除率19, 控除率20, 控除率21, 控除限度額1, 控除限度額2, 控除限度額3, 控除限度額4, 控除限度額5, 控除限度額6, 控除限度額7, 控除限度額8, 控除限度額9, 控除限度額10, 控除限度額11, 控除限度額12, 控除限度額13, 控除限度額14, 控除限度額15, 控除限度額16, 控除限度額17, 控除限度額18, 控除限度額19, 控除限度額20, 控除限度額21, 適用年度}
            row住宅借入金特別控除Row.ItemArray = columnValuesArray
            Me.Rows.Add(row住宅借入金特別控除Row)
            Return row住宅借入金特別控除Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 住宅借入金特別控除DataTable = CType(MyBase.Clone,住宅借入金特別控除DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 住宅借入金特別控除DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column居住の用に供した日1_1 = MyBase.Columns("居住の用に供した日1_1")
            Me.column居住の用に供した日1_2 = MyBase.Columns("居住の用に供した日1_2")
            Me.column居住の用に供した日2_1 = MyBase.Columns("居住の用に供した日2_1")
            Me.column居住の用に供した日2_2 = MyBase.Columns("居住の用に供した日2_2")
            Me.column居住の用に供した日3_1 = MyBase.Columns("居住の用に供した日3_1")
            Me.column居住の用に供した日3_2 = MyBase.Columns("居住の用に供した日3_2")
            Me.column居住の用に供した日4_1 = MyBase.Columns("居住の用に供した日4_1")
            Me.column居住の用に供した日4_2 = MyBase.Columns("居住の用に供した日4_2")
            Me.column居住の用に供した日5_1 = MyBase.Columns("居住の用に供した日5_1")
            Me.column居住の用に供した日5_2 = MyBase.Columns("居住の用に供した日5_2")
            Me.column居住の用に供した日6_1 = MyBase.Columns("居住の用に供した日6_1")
            Me.column居住の用に供した日6_2 = MyBase.Columns("居住の用に供した日6_2")
            Me.column居住の用に供した日7_1 = MyBase.Columns("居住の用に供した日7_1")
            Me.column居住の用に供した日7_2 = MyBase.Columns("居住の用に供した日7_2")
            Me.column居住の用に供した日8_1 = MyBase.Columns("居住の用に供した日8_1")
            Me.column居住の用に供した日8_2 = MyBase.Columns("居住の用に供した日8_2")
            Me.column居住の用に供した日9_1 = MyBase.Columns("居住の用に供した日9_1")
            Me.column居住の用に供した日9_2 = MyBase.Columns("居住の用に供した日9_2")
            Me.column居住の用に供した日10_1 = MyBase.Columns("居住の用に供した日10_1")
            Me.column居住の用に供した日10_2 = MyBase.Columns("居住の用に供した日10_2")
            Me.column居住の用に供した日11_1 = MyBase.Columns("居住の用に供した日11_1")
            Me.column居住の用に供した日11_2 = MyBase.Columns("居住の用に供した日11_2")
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
            Me.column控除率13 = MyBase.Columns("控除率13")
            Me.column控除率14 = MyBase.Columns("控除率14")
            Me.column控除率15 = MyBase.Columns("控除率15")
            Me.column控除率16 = MyBase.Columns("控除率16")
            Me.column控除率17 = MyBase.Columns("控除率17")
            Me.column控除率18 = MyBase.Columns("控除率18")
            Me.column控除率19 = MyBase.Columns("控除率19")
            Me.column控除率20 = MyBase.Columns("控除率20")
            Me.column控除率21 = MyBase.Columns("控除率21")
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
            Me.column控除限度額13 = MyBase.Columns("控除限度額13")
            Me.column控除限度額14 = MyBase.Columns("控除限度額14")
            Me.column控除限度額15 = MyBase.Columns("控除限度額15")
            Me.column控除限度額16 = MyBase.Columns("控除限度額16")
            Me.column控除限度額17 = MyBase.Columns("控除限度額17")
            Me.column控除限度額18 = MyBase.Columns("控除限度額18")
            Me.column控除限度額19 = MyBase.Columns("控除限度額19")
            Me.column控除限度額20 = MyBase.Columns("控除限度額20")
            Me.column控除限度額21 = MyBase.Columns("控除限度額21")
            Me.column適用年度 = MyBase.Columns("適用年度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column居住の用に供した日1_1 = New Global.System.Data.DataColumn("居住の用に供した日1_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日1_1)
            Me.column居住の用に供した日1_2 = New Global.System.Data.DataColumn("居住の用に供した日1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日1_2)
            Me.column居住の用に供した日2_1 = New Global.System.Data.DataColumn("居住の用に供した日2_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日2_1)
            Me.column居住の用に供した日2_2 = New Global.System.Data.DataColumn("居住の用に供した日2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日2_2)
            Me.column居住の用に供した日3_1 = New Global.System.Data.DataColumn("居住の用に供した日3_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日3_1)
            Me.column居住の用に供した日3_2 = New Global.System.Data.DataColumn("居住の用に供した日3_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日3_2)
            Me.column居住の用に供した日4_1 = New Global.System.Data.DataColumn("居住の用に供した日4_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日4_1)
            Me.column居住の用に供した日4_2 = New Global.System.Data.DataColumn("居住の用に供した日4_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日4_2)
            Me.column居住の用に供した日5_1 = New Global.System.Data.DataColumn("居住の用に供した日5_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日5_1)
            Me.column居住の用に供した日5_2 = New Global.System.Data.DataColumn("居住の用に供した日5_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日5_2)
            Me.column居住の用に供した日6_1 = New Global.System.Data.DataColumn("居住の用に供した日6_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日6_1)
            Me.column居住の用に供した日6_2 = New Global.System.Data.DataColumn("居住の用に供した日6_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日6_2)
            Me.column居住の用に供した日7_1 = New Global.System.Data.DataColumn("居住の用に供した日7_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日7_1)
            Me.column居住の用に供した日7_2 = New Global.System.Data.DataColumn("居住の用に供した日7_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日7_2)
            Me.column居住の用に供した日8_1 = New Global.System.Data.DataColumn("居住の用に供した日8_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日8_1)
            Me.column居住の用に供した日8_2 = New Global.System.Data.DataColumn("居住の用に供した日8_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日8_2)
            Me.column居住の用に供した日9_1 = New Global.System.Data.DataColumn("居住の用に供した日9_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日9_1)
            Me.column居住の用に供した日9_2 = New Global.System.Data.DataColumn("居住の用に供した日9_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日9_2)
            Me.column居住の用に供した日10_1 = New Global.System.Data.DataColumn("居住の用に供した日10_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日10_1)
            Me.column居住の用に供した日10_2 = New Global.System.Data.DataColumn("居住の用に供した日10_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日10_2)
            Me.column居住の用に供した日11_1 = New Global.System.Data.DataColumn("居住の用に供した日11_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日11_1)
            Me.column居住の用に供した日11_2 = New Global.System.Data.DataColumn("居住の用に供した日11_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居住の用に供した日11_2)
            Me.column控除率1 = New Global.System.Data.DataColumn("控除率1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率1)
            Me.column控除率2 = New Global.System.Data.DataColumn("控除率2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率2)
            Me.column控除率3 = New Global.System.Data.DataColumn("控除率3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率3)
            Me.column控除率4 = New Global.System.Data.DataColumn("控除率4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率4)
            Me.column控除率5 = New Global.System.Data.DataColumn("控除率5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率5)
            Me.column控除率6 = New Global.System.Data.DataColumn("控除率6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率6)
            Me.column控除率7 = New Global.System.Data.DataColumn("控除率7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率7)
            Me.column控除率8 = New Global.System.Data.DataColumn("控除率8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率8)
            Me.column控除率9 = New Global.System.Data.DataColumn("控除率9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率9)
            Me.column控除率10 = New Global.System.Data.DataColumn("控除率10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率10)
            Me.column控除率11 = New Global.System.Data.DataColumn("控除率11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率11)
            Me.column控除率12 = New Global.System.Data.DataColumn("控除率12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率12)
            Me.column控除率13 = New Global.System.Data.DataColumn("控除率13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率13)
            Me.column控除率14 = New Global.System.Data.DataColumn("控除率14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率14)
            Me.column控除率15 = New Global.System.Data.DataColumn("控除率15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率15)
            Me.column控除率16 = New Global.System.Data.DataColumn("控除率16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率16)
            Me.column控除率17 = New Global.System.Data.DataColumn("控除率17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率17)
            Me.column控除率18 = New Global.System.Data.DataColumn("控除率18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率18)
            Me.column控除率19 = New Global.System.Data.DataColumn("控除率19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率19)
            Me.column控除率20 = New Global.System.Data.DataColumn("控除率20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率20)
            Me.column控除率21 = New Global.System.Data.DataColumn("控除率21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除率21)
            Me.column控除限度額1 = New Global.System.Data.DataColumn("控除限度額1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額1)
            Me.column控除限度額2 = New Global.System.Data.DataColumn("控除限度額2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額2)
            Me.column控除限度額3 = New Global.System.Data.DataColumn("控除限度額3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額3)
            Me.column控除限度額4 = New Global.System.Data.DataColumn("控除限度額4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額4)
            Me.column控除限度額5 = New Global.System.Data.DataColumn("控除限度額5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額5)
            Me.column控除限度額6 = New Global.System.Data.DataColumn("控除限度額6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額6)
            Me.column控除限度額7 = New Global.System.Data.DataColumn("控除限度額7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額7)
            Me.column控除限度額8 = New Global.System.Data.DataColumn("控除限度額8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額8)
            Me.column控除限度額9 = New Global.System.Data.DataColumn("控除限度額9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額9)
            Me.column控除限度額10 = New Global.System.Data.DataColumn("控除限度額10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額10)
            Me.column控除限度額11 = New Global.System.Data.DataColumn("控除限度額11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額11)
            Me.column控除限度額12 = New Global.System.Data.DataColumn("控除限度額12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額12)
            Me.column控除限度額13 = New Global.System.Data.DataColumn("控除限度額13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額13)
            Me.column控除限度額14 = New Global.System.Data.DataColumn("控除限度額14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額14)
            Me.column控除限度額15 = New Global.System.Data.DataColumn("控除限度額15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額15)
            Me.column控除限度額16 = New Global.System.Data.DataColumn("控除限度額16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額16)
            Me.column控除限度額17 = New Global.System.Data.DataColumn("控除限度額17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額17)
            Me.column控除限度額18 = New Global.System.Data.DataColumn("控除限度額18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額18)
            Me.column控除限度額19 = New Global.System.Data.DataColumn("控除限度額19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額19)
            Me.column控除限度額20 = New Global.System.Data.DataColumn("控除限度額20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額20)
            Me.column控除限度額21 = New Global.System.Data.DataColumn("控除限度額21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除限度額21)
            Me.column適用年度 = New Global.System.Data.DataColumn("適用年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column適用年度)
            Me.column居住の用に供した日1_1.MaxLength = 255
            Me.column居住の用に供した日1_2.MaxLength = 255
            Me.column居住の用に供した日2_1.MaxLength = 255
            Me.column居住の用に供した日2_2.MaxLength = 255
            Me.column居住の用に供した日3_1.MaxLength = 255
            Me.column居住の用に供した日3_2.MaxLength = 255
            Me.column居住の用に供した日4_1.MaxLength = 255
            Me.column居住の用に供した日4_2.MaxLength = 255
            Me.column居住の用に供した日5_1.MaxLength = 255
            Me.column居住の用に供した日5_2.MaxLength = 255
            Me.column居住の用に供した日6_1.MaxLength = 255
            Me.column居住の用に供した日6_2.MaxLength = 255
            Me.column居住の用に供した日7_1.MaxLength = 255
            Me.column居住の用に供した日7_2.MaxLength = 255
            Me.column居住の用に供した日8_1.MaxLength = 255
            Me.column居住の用に供した日8_2.MaxLength = 255
            Me.column居住の用に供した日9_1.MaxLength = 255
            Me.column居住の用に供した日9_2.MaxLength = 255
            Me.column居住の用に供した日10_1.MaxLength = 255
            Me.column居住の用に供した日10_2.MaxLength = 255
            Me.column居住の用に供した日11_1.MaxLength = 255
            Me.column居住の用に供した日11_2.MaxLength = 255
            Me.column適用年度.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New住宅借入金特別控除Row() As 住宅借入金特別控除Row
            Return CType(Me.NewRow,住宅借入金特別控除Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 住宅借入金特別控除Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(住宅借入金特別控除Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 住宅借入金特別控除RowChanged(Me, New 住宅借入金特別控除RowChangeEvent(CType(e.Row,住宅借入金特別控除Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 住宅借入金特別控除RowChanging(Me, New 住宅借入金特別控除RowChangeEvent(CType(e.Row,住宅借入金特別控除Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 住宅借入金特別控除RowDeleted(Me, New 住宅借入金特別控除RowChangeEvent(CType(e.Row,住宅借入金特別控除Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 住宅借入金特別控除RowDeleting(Me, New 住宅借入金特別控除RowChangeEvent(CType(e.Row,住宅借入金特別控除Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove住宅借入金特別控除Row(ByVal row As 住宅借入金特別控除Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
