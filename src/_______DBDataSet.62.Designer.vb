Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_基本データDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_基本データRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_基本データRow(ByVal WoID As Integer, ByVal 労働契約締結 As Boolean, ByVal 社会保険資格取得 As Boolean, ByVal 雇用保険資格取得 As Boolean, ByVal _給与所得者の扶養控除等_異動_申告書提出 As Boolean, ByVal 給与所得者の源泉徴収票提出 As Boolean, ByVal 転勤等による特別徴収届出書提出 As Boolean, ByVal 社会保険資格喪失手続き As Boolean, ByVal 雇用保険資格喪失手続き As Boolean, ByVal 給与所得の源泉徴収表交付 As Boolean, ByVal 退職所得の源泉徴収票交付 As Boolean, ByVal 基本給 As Decimal, ByVal 日給 As Decimal, ByVal 時給 As Decimal, ByVal 残業単価 As Decimal, ByVal 深夜残業単価 As Decimal, ByVal 休日残業単価 As Decimal, ByVal 家族手当 As Decimal, ByVal 業務手当 As Decimal, ByVal 役職手当 As Decimal, ByVal 皆勤手当 As Decimal, ByVal 課税分交通費 As Decimal, ByVal 非課税分交通費 As Decimal, ByVal 健康保険標準報酬月額 As Decimal, ByVal 健康保険標準報酬日額 As Decimal, ByVal _健康保険_厚生年金の加入 As Boolean, ByVal 介護保険40歳以上65歳未満に該当 As Boolean, ByVal 厚生年金保険標準報酬月額 As Decimal, ByVal 厚生年金保険標準報酬日額 As Decimal, ByVal 雇用保険の加入 As Boolean, ByVal 扶養家族数 As Integer, ByVal 配偶者有 As Boolean, ByVal 配偶者無 As Boolean, ByVal 住民税第1回目 As Decimal, ByVal 住民税第2回目以降 As Decimal, ByVal 積立金 As Decimal, ByVal メモ1 As String, ByVal メモ2 As String, ByVal 氏名 As String) As Q_基本データRow
            Dim rowQ_基本データRow As Q_基本データRow = CType(Me.NewRow,Q_基本データRow)
            Dim columnValuesArray() As Object = New Object() {WoID, 労働契約締結, 社会保険資格取得, 雇用保険資格取得, _給与所得者の扶養控除等_異動_申告書提出, 給与所得者の源泉徴収票提出, 転勤等による特別徴収届出書提出, 社会保険資格喪失手続き, 雇用保険資格喪失手続き, 給与所得の源泉徴収表交付, 退職所得の源泉徴収票交付, 基本給, 日給, 時給, 残業単価, 深夜残業単価, 休日残業単価, 家族手当, 業務手当, 役職手当, 皆勤手当, 課税分交通費, 非課税分交通費, 健康保険標準報酬月額, 健康保険標準報酬日額, _健康保険_厚生年金の加入, 介護保険40歳以上65歳未満に該当, 厚生年金保険標準報酬月額, 厚生年金保険標準報酬日額, 雇用保険の加入, 扶養家族数, 配偶者有, 配偶者無, 住民税第1回目, 住民税第2回目以降, 積立金, メモ1, メモ2, 氏名}
            rowQ_基本データRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_基本データRow)
            Return rowQ_基本データRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_基本データDataTable = CType(MyBase.Clone,Q_基本データDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_基本データDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column労働契約締結 = MyBase.Columns("労働契約締結")
            Me.column社会保険資格取得 = MyBase.Columns("社会保険資格取得")
            Me.column雇用保険資格取得 = MyBase.Columns("雇用保険資格取得")
            Me._column給与所得者の扶養控除等_異動_申告書提出 = MyBase.Columns("給与所得者の扶養控除等（異動）申告書提出")
            Me.column給与所得者の源泉徴収票提出 = MyBase.Columns("給与所得者の源泉徴収票提出")
            Me.column転勤等による特別徴収届出書提出 = MyBase.Columns("転勤等による特別徴収届出書提出")
            Me.column社会保険資格喪失手続き = MyBase.Columns("社会保険資格喪失手続き")
            Me.column雇用保険資格喪失手続き = MyBase.Columns("雇用保険資格喪失手続き")
            Me.column給与所得の源泉徴収表交付 = MyBase.Columns("給与所得の源泉徴収表交付")
            Me.column退職所得の源泉徴収票交付 = MyBase.Columns("退職所得の源泉徴収票交付")
            Me.column基本給 = MyBase.Columns("基本給")
            Me.column日給 = MyBase.Columns("日給")
            Me.column時給 = MyBase.Columns("時給")
            Me.column残業単価 = MyBase.Columns("残業単価")
            Me.column深夜残業単価 = MyBase.Columns("深夜残業単価")
            Me.column休日残業単価 = MyBase.Columns("休日残業単価")
            Me.column家族手当 = MyBase.Columns("家族手当")
            Me.column業務手当 = MyBase.Columns("業務手当")
            Me.column役職手当 = MyBase.Columns("役職手当")
            Me.column皆勤手当 = MyBase.Columns("皆勤手当")
            Me.column課税分交通費 = MyBase.Columns("課税分交通費")
            Me.column非課税分交通費 = MyBase.Columns("非課税分交通費")
            Me.column健康保険標準報酬月額 = MyBase.Columns("健康保険標準報酬月額")
            Me.column健康保険標準報酬日額 = MyBase.Columns("健康保険標準報酬日額")
            Me._column健康保険_厚生年金の加入 = MyBase.Columns("健康保険・厚生年金の加入")
            Me.column介護保険40歳以上65歳未満に該当 = MyBase.Columns("介護保険40歳以上65歳未満に該当")
            Me.column厚生年金保険標準報酬月額 = MyBase.Columns("厚生年金保険標準報酬月額")
            Me.column厚生年金保険標準報酬日額 = MyBase.Columns("厚生年金保険標準報酬日額")
            Me.column雇用保険の加入 = MyBase.Columns("雇用保険の加入")
            Me.column扶養家族数 = MyBase.Columns("扶養家族数")
            Me.column配偶者有 = MyBase.Columns("配偶者有")
            Me.column配偶者無 = MyBase.Columns("配偶者無")
            Me.column住民税第1回目 = MyBase.Columns("住民税第1回目")
            Me.column住民税第2回目以降 = MyBase.Columns("住民税第2回目以降")
            Me.column積立金 = MyBase.Columns("積立金")
            Me.columnメモ1 = MyBase.Columns("メモ1")
            Me.columnメモ2 = MyBase.Columns("メモ2")
            Me.column氏名 = MyBase.Columns("氏名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column労働契約締結 = New Global.System.Data.DataColumn("労働契約締結", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労働契約締結)
            Me.column社会保険資格取得 = New Global.System.Data.DataColumn("社会保険資格取得", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社会保険資格取得)
            Me.column雇用保険資格取得 = New Global.System.Data.DataColumn("雇用保険資格取得", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険資格取得)
            Me._column給与所得者の扶養控除等_異動_申告書提出 = New Global.System.Data.DataColumn("給与所得者の扶養控除等（異動）申告書提出", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得者の扶養控除等_異動_申告書提出.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得者の扶養控除等_異動_申告書提出")
            Me._column給与所得者の扶養控除等_異動_申告書提出.ExtendedProperties.Add("Generator_UserColumnName", "給与所得者の扶養控除等（異動）申告書提出")
            MyBase.Columns.Add(Me._column給与所得者の扶養控除等_異動_申告書提出)
            Me.column給与所得者の源泉徴収票提出 = New Global.System.Data.DataColumn("給与所得者の源泉徴収票提出", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得者の源泉徴収票提出)
            Me.column転勤等による特別徴収届出書提出 = New Global.System.Data.DataColumn("転勤等による特別徴収届出書提出", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column転勤等による特別徴収届出書提出)
            Me.column社会保険資格喪失手続き = New Global.System.Data.DataColumn("社会保険資格喪失手続き", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社会保険資格喪失手続き)
            Me.column雇用保険資格喪失手続き = New Global.System.Data.DataColumn("雇用保険資格喪失手続き", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険資格喪失手続き)
            Me.column給与所得の源泉徴収表交付 = New Global.System.Data.DataColumn("給与所得の源泉徴収表交付", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得の源泉徴収表交付)
            Me.column退職所得の源泉徴収票交付 = New Global.System.Data.DataColumn("退職所得の源泉徴収票交付", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職所得の源泉徴収票交付)
            Me.column基本給 = New Global.System.Data.DataColumn("基本給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給)
            Me.column日給 = New Global.System.Data.DataColumn("日給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日給)
            Me.column時給 = New Global.System.Data.DataColumn("時給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時給)
            Me.column残業単価 = New Global.System.Data.DataColumn("残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column残業単価)
            Me.column深夜残業単価 = New Global.System.Data.DataColumn("深夜残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column深夜残業単価)
            Me.column休日残業単価 = New Global.System.Data.DataColumn("休日残業単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column休日残業単価)
            Me.column家族手当 = New Global.System.Data.DataColumn("家族手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家族手当)
            Me.column業務手当 = New Global.System.Data.DataColumn("業務手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務手当)
            Me.column役職手当 = New Global.System.Data.DataColumn("役職手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職手当)
            Me.column皆勤手当 = New Global.System.Data.DataColumn("皆勤手当", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column皆勤手当)
            Me.column課税分交通費 = New Global.System.Data.DataColumn("課税分交通費", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税分交通費)
            Me.column非課税分交通費 = New Global.System.Data.DataColumn("非課税分交通費", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column非課税分交通費)
            Me.column健康保険標準報酬月額 = New Global.System.Data.DataColumn("健康保険標準報酬月額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険標準報酬月額)
            Me.column健康保険標準報酬日額 = New Global.System.Data.DataColumn("健康保険標準報酬日額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険標準報酬日額)
            Me._column健康保険_厚生年金の加入 = New Global.System.Data.DataColumn("健康保険・厚生年金の加入", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column健康保険_厚生年金の加入.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column健康保険_厚生年金の加入")
            Me._column健康保険_厚生年金の加入.ExtendedProperties.Add("Generator_UserColumnName", "健康保険・厚生年金の加入")
            MyBase.Columns.Add(Me._column健康保険_厚生年金の加入)
            Me.column介護保険40歳以上65歳未満に該当 = New Global.System.Data.DataColumn("介護保険40歳以上65歳未満に該当", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険40歳以上65歳未満に該当)
            Me.column厚生年金保険標準報酬月額 = New Global.System.Data.DataColumn("厚生年金保険標準報酬月額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厚生年金保険標準報酬月額)
            Me.column厚生年金保険標準報酬日額 = New Global.System.Data.DataColumn("厚生年金保険標準報酬日額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厚生年金保険標準報酬日額)
            Me.column雇用保険の加入 = New Global.System.Data.DataColumn("雇用保険の加入", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険の加入)
            Me.column扶養家族数 = New Global.System.Data.DataColumn("扶養家族数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養家族数)
            Me.column配偶者有 = New Global.System.Data.DataColumn("配偶者有", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者有)
            Me.column配偶者無 = New Global.System.Data.DataColumn("配偶者無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者無)
            Me.column住民税第1回目 = New Global.System.Data.DataColumn("住民税第1回目", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住民税第1回目)
            Me.column住民税第2回目以降 = New Global.System.Data.DataColumn("住民税第2回目以降", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住民税第2回目以降)
            Me.column積立金 = New Global.System.Data.DataColumn("積立金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column積立金)
            Me.columnメモ1 = New Global.System.Data.DataColumn("メモ1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメモ1)
            Me.columnメモ2 = New Global.System.Data.DataColumn("メモ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメモ2)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.columnメモ1.MaxLength = 536870910
            Me.columnメモ2.MaxLength = 536870910
            Me.column氏名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQ_基本データRow() As Q_基本データRow
            Return CType(Me.NewRow,Q_基本データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_基本データRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_基本データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_基本データRowChanged(Me, New Q_基本データRowChangeEvent(CType(e.Row,Q_基本データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_基本データRowChanging(Me, New Q_基本データRowChangeEvent(CType(e.Row,Q_基本データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_基本データRowDeleted(Me, New Q_基本データRowChangeEvent(CType(e.Row,Q_基本データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_基本データRowDeleting(Me, New Q_基本データRowChangeEvent(CType(e.Row,Q_基本データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_基本データRow(ByVal row As Q_基本データRow)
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
            attribute2.FixedValue = "Q_基本データDataTable"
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
    Partial Public Class Q_基本給設定見直しDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_基本給設定見直しRow)
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column年齢 As Global.System.Data.DataColumn
        
        Private column年齢給 As Global.System.Data.DataColumn
        
        Private column等級 As Global.System.Data.DataColumn
        
        Private column号俸 As Global.System.Data.DataColumn
        
        Private column能力給 As Global.System.Data.DataColumn
        
        Private column基本給 As Global.System.Data.DataColumn
        
        Private column修正基本給 As Global.System.Data.DataColumn
        
        Private column基本給予算額 As Global.System.Data.DataColumn
        
        Private column実施年月 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_基本給設定見直し"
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
        Public ReadOnly Property WoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年齢Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年齢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年齢給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年齢給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 号俸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column号俸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 能力給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column能力給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 基本給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 修正基本給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修正基本給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 基本給予算額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給予算額
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_基本給設定見直しRowChanging As Q_基本給設定見直しRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_基本給設定見直しRowChanged As Q_基本給設定見直しRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_基本給設定見直しRowDeleting As Q_基本給設定見直しRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_基本給設定見直しRowDeleted As Q_基本給設定見直しRowChangeEventHandler
        
    End Class
    
End Class
