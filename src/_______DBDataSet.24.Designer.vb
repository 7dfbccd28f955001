Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与シミュレーションBDataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与賞与シミュレーションBRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与シミュレーションBRowDeleted As 給与賞与シミュレーションBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add給与賞与シミュレーションBRow(ByVal row As 給与賞与シミュレーションBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add給与賞与シミュレーションBRow( _
                    ByVal WoID As Integer,  _
                    ByVal 年齢 As Integer,  _
                    ByVal 年齢給 As Integer,  _
                    ByVal 号俸 As Integer,  _
                    ByVal 等級 As Integer,  _
                    ByVal 能力給 As Integer,  _
                    ByVal 基本給 As Integer,  _
                    ByVal 基本給比例賞与額 As Integer,  _
                    ByVal 勤務態度査定 As Integer,  _
                    ByVal 自己啓発査定 As Integer,  _
                    ByVal 顧客対応査定 As Integer,  _
                    ByVal 報連相査定 As Integer,  _
                    ByVal 事務処理査定 As Integer,  _
                    ByVal 査定ポイント計 As Integer,  _
                    ByVal 実績給比例賞与額 As Integer,  _
                    ByVal 賞与総額 As Integer,  _
                    ByVal 勤務態度 As Integer,  _
                    ByVal 自己啓発 As Integer,  _
                    ByVal 顧客対応 As Integer,  _
                    ByVal 報連相 As Integer,  _
                    ByVal 事務処理 As Integer,  _
                    ByVal 実績ポイント計 As Integer,  _
                    ByVal 賞与予算額 As Integer,  _
                    ByVal 賞与の基本給比例月 As Integer,  _
                    ByVal 支給年月 As String) As 給与賞与シミュレーションBRow
            Dim row As 給与賞与シミュレーションBRow = CType(Me.NewRow,給与賞与シミュレーションBRow)
            Dim columnValuesArray() As Object = New Object() {WoID, 年齢, 年齢給, 号俸, 等級, 能力給, 基本給, 基本給比例賞与額, 勤務態度査定, 自己啓発査定, 顧客対応査定, 報連相査定, 事務処理査定, 査定ポイント計, 実績給比例賞与額, 賞与総額, 勤務態度, 自己啓発, 顧客対応, 報連相, 事務処理, 実績ポイント計, 賞与予算額, 賞与の基本給比例月, 支給年月}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 給与賞与シミュレーションBDataTable = CType(MyBase.Clone,給与賞与シミュレーションBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 給与賞与シミュレーションBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column年齢 = MyBase.Columns("年齢")
            Me.column年齢給 = MyBase.Columns("年齢給")
            Me.column号俸 = MyBase.Columns("号俸")
            Me.column等級 = MyBase.Columns("等級")
            Me.column能力給 = MyBase.Columns("能力給")
            Me.column基本給 = MyBase.Columns("基本給")
            Me.column基本給比例賞与額 = MyBase.Columns("基本給比例賞与額")
            Me.column勤務態度査定 = MyBase.Columns("勤務態度査定")
            Me.column自己啓発査定 = MyBase.Columns("自己啓発査定")
            Me.column顧客対応査定 = MyBase.Columns("顧客対応査定")
            Me.column報連相査定 = MyBase.Columns("報連相査定")
            Me.column事務処理査定 = MyBase.Columns("事務処理査定")
            Me.column査定ポイント計 = MyBase.Columns("査定ポイント計")
            Me.column実績給比例賞与額 = MyBase.Columns("実績給比例賞与額")
            Me.column賞与総額 = MyBase.Columns("賞与総額")
            Me.column勤務態度 = MyBase.Columns("勤務態度")
            Me.column自己啓発 = MyBase.Columns("自己啓発")
            Me.column顧客対応 = MyBase.Columns("顧客対応")
            Me.column報連相 = MyBase.Columns("報連相")
            Me.column事務処理 = MyBase.Columns("事務処理")
            Me.column実績ポイント計 = MyBase.Columns("実績ポイント計")
            Me.column賞与予算額 = MyBase.Columns("賞与予算額")
            Me.column賞与の基本給比例月 = MyBase.Columns("賞与の基本給比例月")
            Me.column支給年月 = MyBase.Columns("支給年月")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column年齢 = New Global.System.Data.DataColumn("年齢", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢)
            Me.column年齢給 = New Global.System.Data.DataColumn("年齢給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢給)
            Me.column号俸 = New Global.System.Data.DataColumn("号俸", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column号俸)
            Me.column等級 = New Global.System.Data.DataColumn("等級", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級)
            Me.column能力給 = New Global.System.Data.DataColumn("能力給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column能力給)
            Me.column基本給 = New Global.System.Data.DataColumn("基本給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給)
            Me.column基本給比例賞与額 = New Global.System.Data.DataColumn("基本給比例賞与額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給比例賞与額)
            Me.column勤務態度査定 = New Global.System.Data.DataColumn("勤務態度査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務態度査定)
            Me.column自己啓発査定 = New Global.System.Data.DataColumn("自己啓発査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己啓発査定)
            Me.column顧客対応査定 = New Global.System.Data.DataColumn("顧客対応査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column顧客対応査定)
            Me.column報連相査定 = New Global.System.Data.DataColumn("報連相査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報連相査定)
            Me.column事務処理査定 = New Global.System.Data.DataColumn("事務処理査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事務処理査定)
            Me.column査定ポイント計 = New Global.System.Data.DataColumn("査定ポイント計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column査定ポイント計)
            Me.column実績給比例賞与額 = New Global.System.Data.DataColumn("実績給比例賞与額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実績給比例賞与額)
            Me.column賞与総額 = New Global.System.Data.DataColumn("賞与総額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与総額)
            Me.column勤務態度 = New Global.System.Data.DataColumn("勤務態度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務態度)
            Me.column自己啓発 = New Global.System.Data.DataColumn("自己啓発", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己啓発)
            Me.column顧客対応 = New Global.System.Data.DataColumn("顧客対応", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column顧客対応)
            Me.column報連相 = New Global.System.Data.DataColumn("報連相", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報連相)
            Me.column事務処理 = New Global.System.Data.DataColumn("事務処理", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事務処理)
            Me.column実績ポイント計 = New Global.System.Data.DataColumn("実績ポイント計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実績ポイント計)
            Me.column賞与予算額 = New Global.System.Data.DataColumn("賞与予算額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与予算額)
            Me.column賞与の基本給比例月 = New Global.System.Data.DataColumn("賞与の基本給比例月", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与の基本給比例月)
            Me.column支給年月 = New Global.System.Data.DataColumn("支給年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支給年月)
            Me.column支給年月.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New給与賞与シミュレーションBRow() As 給与賞与シミュレーションBRow
            Return CType(Me.NewRow,給与賞与シミュレーションBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 給与賞与シミュレーションBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(給与賞与シミュレーションBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 給与賞与シミュレーションBRowChanged(Me, New 給与賞与シミュレーションBRowChangeEvent(CType(e.Row,給与賞与シミュレーションBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 給与賞与シミュレーションBRowChanging(Me, New 給与賞与シミュレーションBRowChangeEvent(CType(e.Row,給与賞与シミュレーションBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 給与賞与シミュレーションBRowDeleted(Me, New 給与賞与シミュレーションBRowChangeEvent(CType(e.Row,給与賞与シミュレーションBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 給与賞与シミュレーションBRowDeleting(Me, New 給与賞与シミュレーションBRowChangeEvent(CType(e.Row,給与賞与シミュレーションBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove給与賞与シミュレーションBRow(ByVal row As 給与賞与シミュレーションBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 給与計算体験版DBDataSet = New 給与計算体験版DBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "給与賞与シミュレーションBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 給与賞与年調関連DataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与賞与年調関連Row)
        
        Private column介護保険第2号被保険者該当健康保険料率 As Global.System.Data.DataColumn
        
        Private column介護保険第2号被保険者非該当健康保険料率 As Global.System.Data.DataColumn
        
        Private column介護保険料率 As Global.System.Data.DataColumn
        
        Private column厚生年金保険料率 As Global.System.Data.DataColumn
        
        Private column雇用保険料率 As Global.System.Data.DataColumn
        
        Private column雇用保険料率社員負担分 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料1 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料2 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料3 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料4 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料5 As Global.System.Data.DataColumn
        
        Private column支払った生命保険料6 As Global.System.Data.DataColumn
        
        Private column生命保険料控除額1 As Global.System.Data.DataColumn
        
        Private column生命保険料控除額2 As Global.System.Data.DataColumn
        
        Private column生命保険料控除額3 As Global.System.Data.DataColumn
        
        Private column生命保険料控除額4 As Global.System.Data.DataColumn
        
        Private column生命保険料控除額5 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料1 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料2 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料3 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料4 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料5 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料6 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料7 As Global.System.Data.DataColumn
        
        Private column支払った損害保険料8 As Global.System.Data.DataColumn
        
        Private column短期損害保険料控除額1 As Global.System.Data.DataColumn
        
        Private column短期損害保険料控除額2 As Global.System.Data.DataColumn
        
        Private column短期損害保険料控除額3 As Global.System.Data.DataColumn
        
        Private column長期損害保険料控除額1 As Global.System.Data.DataColumn
        
        Private column長期損害保険料控除額2 As Global.System.Data.DataColumn
        
        Private column長期損害保険料控除額3 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日1 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日2 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日3 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日4 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日5 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日6 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日7 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日8 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日9 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日10 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日11 As Global.System.Data.DataColumn
        
        Private column居住の用に供した日12 As Global.System.Data.DataColumn
        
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
        
        Private column所得要件 As Global.System.Data.DataColumn
        
        Private column床面積要件 As Global.System.Data.DataColumn
        
        Private column住宅借金制度実施年 As Global.System.Data.DataColumn
        
        Private column年調給与額1 As Global.System.Data.DataColumn
        
        Private column年調給与額2 As Global.System.Data.DataColumn
        
        Private column年調給与額3 As Global.System.Data.DataColumn
        
        Private column年調給与額4 As Global.System.Data.DataColumn
        
        Private column年調給与額5 As Global.System.Data.DataColumn
        
        Private column年調給与額6 As Global.System.Data.DataColumn
        
        Private column年調給与額7 As Global.System.Data.DataColumn
        
        Private column年調給与額8 As Global.System.Data.DataColumn
        
        Private column年調給与額9 As Global.System.Data.DataColumn
        
        Private column年調給与額10 As Global.System.Data.DataColumn
        
        Private column年調給与額11 As Global.System.Data.DataColumn
        
        Private column年調給与額12 As Global.System.Data.DataColumn
        
        Private column年調給与額13 As Global.System.Data.DataColumn
        
        Private column年調給与額14 As Global.System.Data.DataColumn
        
        Private column年調給与額15 As Global.System.Data.DataColumn
        
        Private column年調給与額16 As Global.System.Data.DataColumn
        
        Private column年調給与額17 As Global.System.Data.DataColumn
        
        Private column年調給与額18 As Global.System.Data.DataColumn
        
        Private column年調給与額19 As Global.System.Data.DataColumn
        
        Private column年調給与額20 As Global.System.Data.DataColumn
        
        Private column年調給与額21 As Global.System.Data.DataColumn
        
        Private column年調給与額22 As Global.System.Data.DataColumn
        
        Private _column計算式_1 As Global.System.Data.DataColumn
        
        Private _column計算式_2 As Global.System.Data.DataColumn
        
        Private _column計算式_3 As Global.System.Data.DataColumn
        
        Private _column計算式_4 As Global.System.Data.DataColumn
        
        Private _column計算式_5 As Global.System.Data.DataColumn
        
        Private _column計算式_6 As Global.System.Data.DataColumn
        
        Private _column計算式_7 As Global.System.Data.DataColumn
        
        Private _column計算式_8 As Global.System.Data.DataColumn
        
        Private _column計算式_9 As Global.System.Data.DataColumn
        
        Private column計算式1 As Global.System.Data.DataColumn
        
        Private column計算式2 As Global.System.Data.DataColumn
        
        Private column計算式3 As Global.System.Data.DataColumn
        
        Private column計算式4 As Global.System.Data.DataColumn
        
        Private column計算式5 As Global.System.Data.DataColumn
        
        Private column計算式6 As Global.System.Data.DataColumn
        
        Private column計算式7 As Global.System.Data.DataColumn
        
        Private column計算式8 As Global.System.Data.DataColumn
        
        Private column計算式9 As Global.System.Data.DataColumn
        
        Private column給与総額1 As Global.System.Data.DataColumn
        
        Private column給与総額2 As Global.System.Data.DataColumn
        
        Private column給与総額3 As Global.System.Data.DataColumn
        
        Private column給与総額4 As Global.System.Data.DataColumn
        
        Private column給与総額5 As Global.System.Data.DataColumn
        
        Private column給与総額6 As Global.System.Data.DataColumn
        
        Private column給与総額7 As Global.System.Data.DataColumn
        
        Private column給与総額8 As Global.System.Data.DataColumn
        
        Private column階差1 As Global.System.Data.DataColumn
        
        Private column階差2 As Global.System.Data.DataColumn
        
        Private column階差3 As Global.System.Data.DataColumn
        
        Private column同一階差の最小値1 As Global.System.Data.DataColumn
        
        Private column同一階差の最小値2 As Global.System.Data.DataColumn
        
        Private column同一階差の最小値3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "給与賞与年調関連"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者該当健康保険料率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者該当健康保険料率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者非該当健康保険料率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者非該当健康保険料率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険料率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険料率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 厚生年金保険料率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column厚生年金保険料率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雇用保険料率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雇用保険料率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雇用保険料率社員負担分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雇用保険料率社員負担分
            End Get
        End Property
        
    End Class
    
End Class
