Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与上期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_賞与上期Row)
        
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
        Public Function NewQ_賞与上期Row() As Q_賞与上期Row
            Return CType(Me.NewRow,Q_賞与上期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_賞与上期Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_賞与上期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_賞与上期RowChanged(Me, New Q_賞与上期RowChangeEvent(CType(e.Row,Q_賞与上期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_賞与上期RowChanging(Me, New Q_賞与上期RowChangeEvent(CType(e.Row,Q_賞与上期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_賞与上期RowDeleted(Me, New Q_賞与上期RowChangeEvent(CType(e.Row,Q_賞与上期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_賞与上期RowDeleting(Me, New Q_賞与上期RowChangeEvent(CType(e.Row,Q_賞与上期Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_賞与上期Row(ByVal row As Q_賞与上期Row)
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
            attribute2.FixedValue = "Q_賞与上期DataTable"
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
    Partial Public Class Q_配偶者特別控除申告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_配偶者特別控除申告書Row)
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column配偶者氏名 As Global.System.Data.DataColumn
        
        Private column給与所得収入金額 As Global.System.Data.DataColumn
        
        Private column給与所得必要経費等 As Global.System.Data.DataColumn
        
        Private column給与所得所得金額 As Global.System.Data.DataColumn
        
        Private column事業所得収入金額 As Global.System.Data.DataColumn
        
        Private column事業所得必要経費等 As Global.System.Data.DataColumn
        
        Private column事業所得所得金額 As Global.System.Data.DataColumn
        
        Private column雑所得収入金額 As Global.System.Data.DataColumn
        
        Private column雑所得必要経費等 As Global.System.Data.DataColumn
        
        Private column雑所得所得金額 As Global.System.Data.DataColumn
        
        Private column配当所得収入金額 As Global.System.Data.DataColumn
        
        Private column配当所得必要経費等 As Global.System.Data.DataColumn
        
        Private column配当所得所得金額 As Global.System.Data.DataColumn
        
        Private column不動産所得収入金額 As Global.System.Data.DataColumn
        
        Private column不動産所得必要経費等 As Global.System.Data.DataColumn
        
        Private column不動産所得所得金額 As Global.System.Data.DataColumn
        
        Private column退職所得収入金額 As Global.System.Data.DataColumn
        
        Private column退職所得必要経費等 As Global.System.Data.DataColumn
        
        Private column退職所得所得金額 As Global.System.Data.DataColumn
        
        Private column上記以外の所得収入金額 As Global.System.Data.DataColumn
        
        Private column上記以外の所得必要経費等 As Global.System.Data.DataColumn
        
        Private column上記以外の所得所得金額 As Global.System.Data.DataColumn
        
        Private column合計所得金額 As Global.System.Data.DataColumn
        
        Private column配偶者特別控除額 As Global.System.Data.DataColumn
        
        Private column控除対象者の配偶者の有無 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_配偶者特別控除申告書"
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
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得所得金額
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_配偶者特別控除申告書RowChanging As Q_配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_配偶者特別控除申告書RowChanged As Q_配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_配偶者特別控除申告書RowDeleting As Q_配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_配偶者特別控除申告書RowDeleted As Q_配偶者特別控除申告書RowChangeEventHandler
        
    End Class
    
End Class
