Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class サービス実施者DataTable
        Inherits Global.System.Data.TypedTableBase(Of サービス実施者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Addサービス実施者Row(ByVal 整理番号 As Integer, ByVal よみ As String, ByVal 氏名 As String, ByVal 生年月日 As String, ByVal 年齢 As Integer, ByVal 郵便番号 As String, ByVal 住所 As String, ByVal 連絡先 As String, ByVal 携帯電話番号 As String, ByVal Fax As String, ByVal _E_Mail As String, ByVal 出勤日月 As Boolean, ByVal 出勤日火 As Boolean, ByVal 出勤日水 As Boolean, ByVal 出勤日木 As Boolean, ByVal 出勤日金 As Boolean, ByVal 出勤日土 As Boolean, ByVal 出勤日日 As Boolean, ByVal 勤務時間開始1 As String, ByVal 勤務時間終了1 As String, ByVal 勤務時間開始2 As String, ByVal 勤務時間終了2 As String, ByVal 勤務時間開始3 As String, ByVal 勤務時間終了3 As String, ByVal 勤務時間開始4 As String, ByVal 勤務時間終了4 As String, ByVal 資格 As String, ByVal 実施年月 As String, ByVal StaffID As Integer, ByVal WagesBasedOn As Short, ByVal 勤務形態 As String, ByVal 部署役職 As String, ByVal 配偶者氏名 As String, ByVal 土日祝祭日以外会社指定年間休日数 As Integer, ByVal 給与の種類 As Integer, ByVal 時給 As Decimal, ByVal 日給 As Decimal, ByVal 月給 As Decimal) As サービス実施者Row
            Dim row As サービス実施者Row = CType(Me.NewRow,サービス実施者Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, よみ, 氏名, 生年月日, 年齢, 郵便番号, 住所, 連絡先, 携帯電話番号, Fax, _E_Mail, 出勤日月, 出勤日火, 出勤日水, 出勤日木, 出勤日金, 出勤日土, 出勤日日, 勤務時間開始1, 勤務時間終了1, 勤務時間開始2, 勤務時間終了2, 勤務時間開始3, 勤務時間終了3, 勤務時間開始4, 勤務時間終了4, 資格, 実施年月, StaffID, WagesBasedOn, 勤務形態, 部署役職, 配偶者氏名, 土日祝祭日以外会社指定年間休日数, 給与の種類, 時給, 日給, 月給}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As サービス実施者DataTable = CType(MyBase.Clone,サービス実施者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New サービス実施者DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.columnよみ = MyBase.Columns("よみ")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column年齢 = MyBase.Columns("年齢")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所 = MyBase.Columns("住所")
            Me.column連絡先 = MyBase.Columns("連絡先")
            Me.column携帯電話番号 = MyBase.Columns("携帯電話番号")
            Me.columnFax = MyBase.Columns("Fax")
            Me._columnE_Mail = MyBase.Columns("E-Mail")
            Me.column出勤日月 = MyBase.Columns("出勤日月")
            Me.column出勤日火 = MyBase.Columns("出勤日火")
            Me.column出勤日水 = MyBase.Columns("出勤日水")
            Me.column出勤日木 = MyBase.Columns("出勤日木")
            Me.column出勤日金 = MyBase.Columns("出勤日金")
            Me.column出勤日土 = MyBase.Columns("出勤日土")
            Me.column出勤日日 = MyBase.Columns("出勤日日")
            Me.column勤務時間開始1 = MyBase.Columns("勤務時間開始1")
            Me.column勤務時間終了1 = MyBase.Columns("勤務時間終了1")
            Me.column勤務時間開始2 = MyBase.Columns("勤務時間開始2")
            Me.column勤務時間終了2 = MyBase.Columns("勤務時間終了2")
            Me.column勤務時間開始3 = MyBase.Columns("勤務時間開始3")
            Me.column勤務時間終了3 = MyBase.Columns("勤務時間終了3")
            Me.column勤務時間開始4 = MyBase.Columns("勤務時間開始4")
            Me.column勤務時間終了4 = MyBase.Columns("勤務時間終了4")
            Me.column資格 = MyBase.Columns("資格")
            Me.column実施年月 = MyBase.Columns("実施年月")
            Me.columnStaffID = MyBase.Columns("StaffID")
            Me.columnWagesBasedOn = MyBase.Columns("WagesBasedOn")
            Me.column勤務形態 = MyBase.Columns("勤務形態")
            Me.column部署役職 = MyBase.Columns("部署役職")
            Me.column配偶者氏名 = MyBase.Columns("配偶者氏名")
            Me.column土日祝祭日以外会社指定年間休日数 = MyBase.Columns("土日祝祭日以外会社指定年間休日数")
            Me.column給与の種類 = MyBase.Columns("給与の種類")
            Me.column時給 = MyBase.Columns("時給")
            Me.column日給 = MyBase.Columns("日給")
            Me.column月給 = MyBase.Columns("月給")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.columnよみ = New Global.System.Data.DataColumn("よみ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnよみ)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column年齢 = New Global.System.Data.DataColumn("年齢", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column連絡先 = New Global.System.Data.DataColumn("連絡先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡先)
            Me.column携帯電話番号 = New Global.System.Data.DataColumn("携帯電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column携帯電話番号)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me._columnE_Mail = New Global.System.Data.DataColumn("E-Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnE_Mail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnE_Mail")
            Me._columnE_Mail.ExtendedProperties.Add("Generator_UserColumnName", "E-Mail")
            MyBase.Columns.Add(Me._columnE_Mail)
            Me.column出勤日月 = New Global.System.Data.DataColumn("出勤日月", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日月)
            Me.column出勤日火 = New Global.System.Data.DataColumn("出勤日火", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日火)
            Me.column出勤日水 = New Global.System.Data.DataColumn("出勤日水", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日水)
            Me.column出勤日木 = New Global.System.Data.DataColumn("出勤日木", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日木)
            Me.column出勤日金 = New Global.System.Data.DataColumn("出勤日金", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日金)
            Me.column出勤日土 = New Global.System.Data.DataColumn("出勤日土", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日土)
            Me.column出勤日日 = New Global.System.Data.DataColumn("出勤日日", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出勤日日)
            Me.column勤務時間開始1 = New Global.System.Data.DataColumn("勤務時間開始1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間開始1)
            Me.column勤務時間終了1 = New Global.System.Data.DataColumn("勤務時間終了1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間終了1)
            Me.column勤務時間開始2 = New Global.System.Data.DataColumn("勤務時間開始2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間開始2)
            Me.column勤務時間終了2 = New Global.System.Data.DataColumn("勤務時間終了2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間終了2)
            Me.column勤務時間開始3 = New Global.System.Data.DataColumn("勤務時間開始3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間開始3)
            Me.column勤務時間終了3 = New Global.System.Data.DataColumn("勤務時間終了3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間終了3)
            Me.column勤務時間開始4 = New Global.System.Data.DataColumn("勤務時間開始4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間開始4)
            Me.column勤務時間終了4 = New Global.System.Data.DataColumn("勤務時間終了4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務時間終了4)
            Me.column資格 = New Global.System.Data.DataColumn("資格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資格)
            Me.column実施年月 = New Global.System.Data.DataColumn("実施年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実施年月)
            Me.columnStaffID = New Global.System.Data.DataColumn("StaffID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaffID)
            Me.columnWagesBasedOn = New Global.System.Data.DataColumn("WagesBasedOn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagesBasedOn)
            Me.column勤務形態 = New Global.System.Data.DataColumn("勤務形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務形態)
            Me.column部署役職 = New Global.System.Data.DataColumn("部署役職", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部署役職)
            Me.column配偶者氏名 = New Global.System.Data.DataColumn("配偶者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者氏名)
            Me.column土日祝祭日以外会社指定年間休日数 = New Global.System.Data.DataColumn("土日祝祭日以外会社指定年間休日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column土日祝祭日以外会社指定年間休日数)
            Me.column給与の種類 = New Global.System.Data.DataColumn("給与の種類", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与の種類)
            Me.column時給 = New Global.System.Data.DataColumn("時給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時給)
            Me.column日給 = New Global.System.Data.DataColumn("日給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日給)
            Me.column月給 = New Global.System.Data.DataColumn("月給", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月給)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column整理番号}, false))
            Me.column整理番号.Unique = true
            Me.columnよみ.MaxLength = 50
            Me.column氏名.MaxLength = 50
            Me.column生年月日.MaxLength = 50
            Me.column郵便番号.MaxLength = 50
            Me.column住所.MaxLength = 50
            Me.column連絡先.MaxLength = 50
            Me.column携帯電話番号.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me._columnE_Mail.MaxLength = 50
            Me.column勤務時間開始1.MaxLength = 255
            Me.column勤務時間終了1.MaxLength = 255
            Me.column勤務時間開始2.MaxLength = 255
            Me.column勤務時間終了2.MaxLength = 255
            Me.column勤務時間開始3.MaxLength = 255
            Me.column勤務時間終了3.MaxLength = 255
            Me.column勤務時間開始4.MaxLength = 255
            Me.column勤務時間終了4.MaxLength = 255
            Me.column資格.MaxLength = 50
            Me.column実施年月.MaxLength = 50
            Me.column勤務形態.MaxLength = 50
            Me.column部署役職.MaxLength = 50
            Me.column配偶者氏名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newサービス実施者Row() As サービス実施者Row
            Return CType(Me.NewRow,サービス実施者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New サービス実施者Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(サービス実施者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.サービス実施者RowChangedEvent) Is Nothing) Then
                RaiseEvent サービス実施者RowChanged(Me, New サービス実施者RowChangeEvent(CType(e.Row,サービス実施者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.サービス実施者RowChangingEvent) Is Nothing) Then
                RaiseEvent サービス実施者RowChanging(Me, New サービス実施者RowChangeEvent(CType(e.Row,サービス実施者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.サービス実施者RowDeletedEvent) Is Nothing) Then
                RaiseEvent サービス実施者RowDeleted(Me, New サービス実施者RowChangeEvent(CType(e.Row,サービス実施者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.サービス実施者RowDeletingEvent) Is Nothing) Then
                RaiseEvent サービス実施者RowDeleting(Me, New サービス実施者RowChangeEvent(CType(e.Row,サービス実施者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeサービス実施者Row(ByVal row As サービス実施者Row)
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
            attribute2.FixedValue = "サービス実施者DataTable"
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
    Partial Public Class サービス実施者1DataTable
        Inherits Global.System.Data.TypedTableBase(Of サービス実施者1Row)
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column出勤日月 As Global.System.Data.DataColumn
        
        Private column出勤日火 As Global.System.Data.DataColumn
        
        Private column出勤日水 As Global.System.Data.DataColumn
        
        Private column出勤日木 As Global.System.Data.DataColumn
        
        Private column出勤日金 As Global.System.Data.DataColumn
        
        Private column出勤日土 As Global.System.Data.DataColumn
        
        Private column出勤日日 As Global.System.Data.DataColumn
        
        Private column勤務時間開始 As Global.System.Data.DataColumn
        
        Private column勤務時間終了 As Global.System.Data.DataColumn
        
        Private column実施年月 As Global.System.Data.DataColumn
        
        Private columnレコード数 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "サービス実施者1"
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
        Public ReadOnly Property 整理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column整理番号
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
        Public ReadOnly Property 出勤日月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日火Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日火
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日水Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日水
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日木Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日木
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日土Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日土
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間開始Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間開始
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間終了Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間終了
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レコード数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレコード数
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス実施者1RowChanging As 給与計算体験版DBDataSet.サービス実施者1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス実施者1RowChanged As 給与計算体験版DBDataSet.サービス実施者1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス実施者1RowDeleting As 給与計算体験版DBDataSet.サービス実施者1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス実施者1RowDeleted As 給与計算体験版DBDataSet.サービス実施者1RowChangeEventHandler
        
    End Class
    
End Class
