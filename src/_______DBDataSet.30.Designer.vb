Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収税額DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収税額Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnA以上1 = New Global.System.Data.DataColumn("A以上1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以上1)
            Me.columnA以上2 = New Global.System.Data.DataColumn("A以上2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以上2)
            Me.columnA以上3 = New Global.System.Data.DataColumn("A以上3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以上3)
            Me.columnA以上4 = New Global.System.Data.DataColumn("A以上4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以上4)
            Me.columnA以上5 = New Global.System.Data.DataColumn("A以上5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以上5)
            Me.columnA以下1 = New Global.System.Data.DataColumn("A以下1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以下1)
            Me.columnA以下2 = New Global.System.Data.DataColumn("A以下2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以下2)
            Me.columnA以下3 = New Global.System.Data.DataColumn("A以下3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以下3)
            Me.columnA以下4 = New Global.System.Data.DataColumn("A以下4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以下4)
            Me.columnA以下5 = New Global.System.Data.DataColumn("A以下5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA以下5)
            Me._column給与所得控除の額_1 = New Global.System.Data.DataColumn("給与所得控除の額％1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得控除の額_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得控除の額_1")
            Me._column給与所得控除の額_1.ExtendedProperties.Add("Generator_UserColumnName", "給与所得控除の額％1")
            MyBase.Columns.Add(Me._column給与所得控除の額_1)
            Me._column給与所得控除の額_2 = New Global.System.Data.DataColumn("給与所得控除の額％2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得控除の額_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得控除の額_2")
            Me._column給与所得控除の額_2.ExtendedProperties.Add("Generator_UserColumnName", "給与所得控除の額％2")
            MyBase.Columns.Add(Me._column給与所得控除の額_2)
            Me._column給与所得控除の額_3 = New Global.System.Data.DataColumn("給与所得控除の額％3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得控除の額_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得控除の額_3")
            Me._column給与所得控除の額_3.ExtendedProperties.Add("Generator_UserColumnName", "給与所得控除の額％3")
            MyBase.Columns.Add(Me._column給与所得控除の額_3)
            Me._column給与所得控除の額_4 = New Global.System.Data.DataColumn("給与所得控除の額％4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得控除の額_4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得控除の額_4")
            Me._column給与所得控除の額_4.ExtendedProperties.Add("Generator_UserColumnName", "給与所得控除の額％4")
            MyBase.Columns.Add(Me._column給与所得控除の額_4)
            Me._column給与所得控除の額_5 = New Global.System.Data.DataColumn("給与所得控除の額％5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column給与所得控除の額_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column給与所得控除の額_5")
            Me._column給与所得控除の額_5.ExtendedProperties.Add("Generator_UserColumnName", "給与所得控除の額％5")
            MyBase.Columns.Add(Me._column給与所得控除の額_5)
            Me.column給与所得控除の額1 = New Global.System.Data.DataColumn("給与所得控除の額1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除の額1)
            Me.column給与所得控除の額2 = New Global.System.Data.DataColumn("給与所得控除の額2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除の額2)
            Me.column給与所得控除の額3 = New Global.System.Data.DataColumn("給与所得控除の額3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除の額3)
            Me.column給与所得控除の額4 = New Global.System.Data.DataColumn("給与所得控除の額4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除の額4)
            Me.column給与所得控除の額5 = New Global.System.Data.DataColumn("給与所得控除の額5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除の額5)
            Me.column別表第二1 = New Global.System.Data.DataColumn("別表第二1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column別表第二1)
            Me.column別表第二2 = New Global.System.Data.DataColumn("別表第二2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column別表第二2)
            Me.column別表第二3 = New Global.System.Data.DataColumn("別表第二3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column別表第二3)
            Me.columnB以上1 = New Global.System.Data.DataColumn("B以上1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上1)
            Me.columnB以上2 = New Global.System.Data.DataColumn("B以上2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上2)
            Me.columnB以上3 = New Global.System.Data.DataColumn("B以上3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上3)
            Me.columnB以上4 = New Global.System.Data.DataColumn("B以上4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上4)
            Me.columnB以上5 = New Global.System.Data.DataColumn("B以上5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上5)
            Me.columnB以上6 = New Global.System.Data.DataColumn("B以上6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以上6)
            Me.columnB以下1 = New Global.System.Data.DataColumn("B以下1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以下1)
            Me.columnB以下2 = New Global.System.Data.DataColumn("B以下2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以下2)
            Me.columnB以下3 = New Global.System.Data.DataColumn("B以下3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以下3)
            Me.columnB以下4 = New Global.System.Data.DataColumn("B以下4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以下4)
            Me.columnB以下5 = New Global.System.Data.DataColumn("B以下5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB以下5)
            Me._column税額の算式_1 = New Global.System.Data.DataColumn("税額の算式％1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_1")
            Me._column税額の算式_1.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％1")
            MyBase.Columns.Add(Me._column税額の算式_1)
            Me._column税額の算式_2 = New Global.System.Data.DataColumn("税額の算式％2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_2")
            Me._column税額の算式_2.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％2")
            MyBase.Columns.Add(Me._column税額の算式_2)
            Me._column税額の算式_3 = New Global.System.Data.DataColumn("税額の算式％3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_3")
            Me._column税額の算式_3.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％3")
            MyBase.Columns.Add(Me._column税額の算式_3)
            Me._column税額の算式_4 = New Global.System.Data.DataColumn("税額の算式％4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_4")
            Me._column税額の算式_4.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％4")
            MyBase.Columns.Add(Me._column税額の算式_4)
            Me._column税額の算式_5 = New Global.System.Data.DataColumn("税額の算式％5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_5")
            Me._column税額の算式_5.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％5")
            MyBase.Columns.Add(Me._column税額の算式_5)
            Me._column税額の算式_6 = New Global.System.Data.DataColumn("税額の算式％6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column税額の算式_6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column税額の算式_6")
            Me._column税額の算式_6.ExtendedProperties.Add("Generator_UserColumnName", "税額の算式％6")
            MyBase.Columns.Add(Me._column税額の算式_6)
            Me.column税額の算式1 = New Global.System.Data.DataColumn("税額の算式1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税額の算式1)
            Me.column税額の算式2 = New Global.System.Data.DataColumn("税額の算式2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税額の算式2)
            Me.column税額の算式3 = New Global.System.Data.DataColumn("税額の算式3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税額の算式3)
            Me.column税額の算式4 = New Global.System.Data.DataColumn("税額の算式4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税額の算式4)
            Me.column税額の算式5 = New Global.System.Data.DataColumn("税額の算式5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税額の算式5)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New源泉徴収税額Row() As 源泉徴収税額Row
            Return CType(Me.NewRow,源泉徴収税額Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 源泉徴収税額Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(源泉徴収税額Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.源泉徴収税額RowChangedEvent) Is Nothing) Then
                RaiseEvent 源泉徴収税額RowChanged(Me, New 源泉徴収税額RowChangeEvent(CType(e.Row,源泉徴収税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.源泉徴収税額RowChangingEvent) Is Nothing) Then
                RaiseEvent 源泉徴収税額RowChanging(Me, New 源泉徴収税額RowChangeEvent(CType(e.Row,源泉徴収税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.源泉徴収税額RowDeletedEvent) Is Nothing) Then
                RaiseEvent 源泉徴収税額RowDeleted(Me, New 源泉徴収税額RowChangeEvent(CType(e.Row,源泉徴収税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.源泉徴収税額RowDeletingEvent) Is Nothing) Then
                RaiseEvent 源泉徴収税額RowDeleting(Me, New 源泉徴収税額RowChangeEvent(CType(e.Row,源泉徴収税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove源泉徴収税額Row(ByVal row As 源泉徴収税額Row)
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
            attribute2.FixedValue = "源泉徴収税額DataTable"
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
    Partial Public Class 源泉徴収票DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収票Row)
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column種別 As Global.System.Data.DataColumn
        
        Private column支払金額 As Global.System.Data.DataColumn
        
        Private column給与所得控除後の金額 As Global.System.Data.DataColumn
        
        Private column所得控除後の額の合計額 As Global.System.Data.DataColumn
        
        Private column源泉徴収税額 As Global.System.Data.DataColumn
        
        Private column控除対象配偶者有 As Global.System.Data.DataColumn
        
        Private column控除対象配偶者無 As Global.System.Data.DataColumn
        
        Private column控除対象配偶者従有 As Global.System.Data.DataColumn
        
        Private column控除対象配偶者従無 As Global.System.Data.DataColumn
        
        Private column控除対象配偶者老人 As Global.System.Data.DataColumn
        
        Private column配偶者特別控除額 As Global.System.Data.DataColumn
        
        Private column扶養親族の数特定 As Global.System.Data.DataColumn
        
        Private column扶養親族の数従 As Global.System.Data.DataColumn
        
        Private column扶養親族の数老人内 As Global.System.Data.DataColumn
        
        Private column扶養親族の数老人 As Global.System.Data.DataColumn
        
        Private column扶養親族の数老人従 As Global.System.Data.DataColumn
        
        Private column扶養親族の数その他 As Global.System.Data.DataColumn
        
        Private column扶養親族の数その他従 As Global.System.Data.DataColumn
        
        Private column障害者の数特別内 As Global.System.Data.DataColumn
        
        Private column障害者の数特別 As Global.System.Data.DataColumn
        
        Private column障害者の数その他 As Global.System.Data.DataColumn
        
        Private column社会保険料等の金額 As Global.System.Data.DataColumn
        
        Private column生命保険料の控除額 As Global.System.Data.DataColumn
        
        Private column損害保険料等の金額 As Global.System.Data.DataColumn
        
        Private column住宅借入金等特別控除額 As Global.System.Data.DataColumn
        
        Private column年調定率控除額 As Global.System.Data.DataColumn
        
        Private column国民年金保険料等の金額 As Global.System.Data.DataColumn
        
        Private column配偶者の合計所得 As Global.System.Data.DataColumn
        
        Private column個人年金保険料の金額 As Global.System.Data.DataColumn
        
        Private column長期損害保険料の金額 As Global.System.Data.DataColumn
        
        Private column未成年者 As Global.System.Data.DataColumn
        
        Private column乙類 As Global.System.Data.DataColumn
        
        Private column本人が障害者特別 As Global.System.Data.DataColumn
        
        Private column本人が障害者その他 As Global.System.Data.DataColumn
        
        Private column老年者 As Global.System.Data.DataColumn
        
        Private column寡婦一般 As Global.System.Data.DataColumn
        
        Private column寡婦特別 As Global.System.Data.DataColumn
        
        Private column寡夫 As Global.System.Data.DataColumn
        
        Private column勤労学生 As Global.System.Data.DataColumn
        
        Private column死亡退職 As Global.System.Data.DataColumn
        
        Private column災害者 As Global.System.Data.DataColumn
        
        Private column外国人 As Global.System.Data.DataColumn
        
        Private column中途就職 As Global.System.Data.DataColumn
        
        Private column中途退職 As Global.System.Data.DataColumn
        
        Private column中途就退職年 As Global.System.Data.DataColumn
        
        Private column中途就退職月 As Global.System.Data.DataColumn
        
        Private column中途就退職日 As Global.System.Data.DataColumn
        
        Private column実施年度 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "源泉徴収票"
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
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 支払金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得控除後の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得控除後の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 所得控除後の額の合計額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所得控除後の額の合計額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 源泉徴収税額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column源泉徴収税額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象配偶者有Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象配偶者有
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象配偶者無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象配偶者無
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象配偶者従有Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象配偶者従有
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象配偶者従無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象配偶者従無
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象配偶者老人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象配偶者老人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者特別控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者特別控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数特定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数特定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数従Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数従
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数老人内Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数老人内
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収票RowChanging As 源泉徴収票RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収票RowChanged As 源泉徴収票RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収票RowDeleting As 源泉徴収票RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 源泉徴収票RowDeleted As 源泉徴収票RowChangeEventHandler
        
    End Class
    
End Class
