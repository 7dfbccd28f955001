Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収票DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収票Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column種別 = New Global.System.Data.DataColumn("種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種別)
            Me.column支払金額 = New Global.System.Data.DataColumn("支払金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払金額)
            Me.column給与所得控除後の金額 = New Global.System.Data.DataColumn("給与所得控除後の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得控除後の金額)
            Me.column所得控除後の額の合計額 = New Global.System.Data.DataColumn("所得控除後の額の合計額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所得控除後の額の合計額)
            Me.column源泉徴収税額 = New Global.System.Data.DataColumn("源泉徴収税額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column源泉徴収税額)
            Me.column控除対象配偶者有 = New Global.System.Data.DataColumn("控除対象配偶者有", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象配偶者有)
            Me.column控除対象配偶者無 = New Global.System.Data.DataColumn("控除対象配偶者無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象配偶者無)
            Me.column控除対象配偶者従有 = New Global.System.Data.DataColumn("控除対象配偶者従有", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象配偶者従有)
            Me.column控除対象配偶者従無 = New Global.System.Data.DataColumn("控除対象配偶者従無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象配偶者従無)
            Me.column控除対象配偶者老人 = New Global.System.Data.DataColumn("控除対象配偶者老人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象配偶者老人)
            Me.column配偶者特別控除額 = New Global.System.Data.DataColumn("配偶者特別控除額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者特別控除額)
            Me.column扶養親族の数特定 = New Global.System.Data.DataColumn("扶養親族の数特定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数特定)
            Me.column扶養親族の数従 = New Global.System.Data.DataColumn("扶養親族の数従", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数従)
            Me.column扶養親族の数老人内 = New Global.System.Data.DataColumn("扶養親族の数老人内", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数老人内)
            Me.column扶養親族の数老人 = New Global.System.Data.DataColumn("扶養親族の数老人", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数老人)
            Me.column扶養親族の数老人従 = New Global.System.Data.DataColumn("扶養親族の数老人従", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数老人従)
            Me.column扶養親族の数その他 = New Global.System.Data.DataColumn("扶養親族の数その他", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数その他)
            Me.column扶養親族の数その他従 = New Global.System.Data.DataColumn("扶養親族の数その他従", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養親族の数その他従)
            Me.column障害者の数特別内 = New Global.System.Data.DataColumn("障害者の数特別内", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者の数特別内)
            Me.column障害者の数特別 = New Global.System.Data.DataColumn("障害者の数特別", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者の数特別)
            Me.column障害者の数その他 = New Global.System.Data.DataColumn("障害者の数その他", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者の数その他)
            Me.column社会保険料等の金額 = New Global.System.Data.DataColumn("社会保険料等の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社会保険料等の金額)
            Me.column生命保険料の控除額 = New Global.System.Data.DataColumn("生命保険料の控除額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生命保険料の控除額)
            Me.column損害保険料等の金額 = New Global.System.Data.DataColumn("損害保険料等の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column損害保険料等の金額)
            Me.column住宅借入金等特別控除額 = New Global.System.Data.DataColumn("住宅借入金等特別控除額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅借入金等特別控除額)
            Me.column年調定率控除額 = New Global.System.Data.DataColumn("年調定率控除額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年調定率控除額)
            Me.column国民年金保険料等の金額 = New Global.System.Data.DataColumn("国民年金保険料等の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column国民年金保険料等の金額)
            Me.column配偶者の合計所得 = New Global.System.Data.DataColumn("配偶者の合計所得", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者の合計所得)
            Me.column個人年金保険料の金額 = New Global.System.Data.DataColumn("個人年金保険料の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column個人年金保険料の金額)
            Me.column長期損害保険料の金額 = New Global.System.Data.DataColumn("長期損害保険料の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column長期損害保険料の金額)
            Me.column未成年者 = New Global.System.Data.DataColumn("未成年者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未成年者)
            Me.column乙類 = New Global.System.Data.DataColumn("乙類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column乙類)
            Me.column本人が障害者特別 = New Global.System.Data.DataColumn("本人が障害者特別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人が障害者特別)
            Me.column本人が障害者その他 = New Global.System.Data.DataColumn("本人が障害者その他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人が障害者その他)
            Me.column老年者 = New Global.System.Data.DataColumn("老年者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column老年者)
            Me.column寡婦一般 = New Global.System.Data.DataColumn("寡婦一般", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡婦一般)
            Me.column寡婦特別 = New Global.System.Data.DataColumn("寡婦特別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡婦特別)
            Me.column寡夫 = New Global.System.Data.DataColumn("寡夫", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡夫)
            Me.column勤労学生 = New Global.System.Data.DataColumn("勤労学生", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤労学生)
            Me.column死亡退職 = New Global.System.Data.DataColumn("死亡退職", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column死亡退職)
            Me.column災害者 = New Global.System.Data.DataColumn("災害者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column災害者)
            Me.column外国人 = New Global.System.Data.DataColumn("外国人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column外国人)
            Me.column中途就職 = New Global.System.Data.DataColumn("中途就職", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中途就職)
            Me.column中途退職 = New Global.System.Data.DataColumn("中途退職", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中途退職)
            Me.column中途就退職年 = New Global.System.Data.DataColumn("中途就退職年", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中途就退職年)
            Me.column中途就退職月 = New Global.System.Data.DataColumn("中途就退職月", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中途就退職月)
            Me.column中途就退職日 = New Global.System.Data.DataColumn("中途就退職日", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中途就退職日)
            Me.column実施年度 = New Global.System.Data.DataColumn("実施年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実施年度)
            Me.column氏名.MaxLength = 50
            Me.column種別.MaxLength = 50
            Me.column控除対象配偶者有.MaxLength = 50
            Me.column控除対象配偶者無.MaxLength = 50
            Me.column控除対象配偶者従有.MaxLength = 50
            Me.column控除対象配偶者従無.MaxLength = 50
            Me.column控除対象配偶者老人.MaxLength = 50
            Me.column未成年者.MaxLength = 50
            Me.column乙類.MaxLength = 50
            Me.column本人が障害者特別.MaxLength = 50
            Me.column本人が障害者その他.MaxLength = 50
            Me.column老年者.MaxLength = 50
            Me.column寡婦一般.MaxLength = 50
            Me.column寡婦特別.MaxLength = 50
            Me.column寡夫.MaxLength = 50
            Me.column勤労学生.MaxLength = 50
            Me.column死亡退職.MaxLength = 50
            Me.column災害者.MaxLength = 50
            Me.column外国人.MaxLength = 50
            Me.column中途就職.MaxLength = 50
            Me.column中途退職.MaxLength = 50
            Me.column実施年度.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New源泉徴収票Row() As 源泉徴収票Row
            Return CType(Me.NewRow,源泉徴収票Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 源泉徴収票Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(源泉徴収票Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 源泉徴収票RowChanged(Me, New 源泉徴収票RowChangeEvent(CType(e.Row,源泉徴収票Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 源泉徴収票RowChanging(Me, New 源泉徴収票RowChangeEvent(CType(e.Row,源泉徴収票Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 源泉徴収票RowDeleted(Me, New 源泉徴収票RowChangeEvent(CType(e.Row,源泉徴収票Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 源泉徴収票RowDeleting(Me, New 源泉徴収票RowChangeEvent(CType(e.Row,源泉徴収票Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove源泉徴収票Row(ByVal row As 源泉徴収票Row)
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
            attribute2.FixedValue = "源泉徴収票DataTable"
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
    Partial Public Class 雇用保険料額表DataTable
        Inherits Global.System.Data.TypedTableBase(Of 雇用保険料額表Row)
        
        Private column等級 As Global.System.Data.DataColumn
        
        Private column賃_金_額下限 As Global.System.Data.DataColumn
        
        Private column賃_金_額上限 As Global.System.Data.DataColumn
        
        Private columnＡ保険料 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "雇用保険料額表"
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
        Public ReadOnly Property 等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賃_金_額下限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃_金_額下限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賃_金_額上限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃_金_額上限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ａ保険料Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＡ保険料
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 雇用保険料額表Row
            Get
                Return CType(Me.Rows(index),雇用保険料額表Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 雇用保険料額表RowChanging As 雇用保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 雇用保険料額表RowChanged As 雇用保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 雇用保険料額表RowDeleting As 雇用保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 雇用保険料額表RowDeleted As 雇用保険料額表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add雇用保険料額表Row(ByVal row As 雇用保険料額表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add雇用保険料額表Row(ByVal 等級 As Double, ByVal 賃_金_額下限 As Double, ByVal 賃_金_額上限 As Double, ByVal Ａ保険料 As Integer) As 雇用保険料額表Row
            Dim row雇用保険料額表Row As 雇用保険料額表Row = CType(Me.NewRow,雇用保険料額表Row)
            Dim columnValuesArray() As Object = New Object() {等級, 賃_金_額下限, 賃_金_額上限, Ａ保険料}
            row雇用保険料額表Row.ItemArray = columnValuesArray
            Me.Rows.Add(row雇用保険料額表Row)
            Return row雇用保険料額表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 雇用保険料額表DataTable = CType(MyBase.Clone,雇用保険料額表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 雇用保険料額表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column等級 = MyBase.Columns("等級")
            Me.column賃_金_額下限 = MyBase.Columns("賃 金 額下限")
            Me.column賃_金_額上限 = MyBase.Columns("賃 金 額上限")
            Me.columnＡ保険料 = MyBase.Columns("Ａ保険料")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column等級 = New Global.System.Data.DataColumn("等級", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級)
            Me.column賃_金_額下限 = New Global.System.Data.DataColumn("賃 金 額下限", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃_金_額下限)
            Me.column賃_金_額上限 = New Global.System.Data.DataColumn("賃 金 額上限", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃_金_額上限)
            Me.columnＡ保険料 = New Global.System.Data.DataColumn("Ａ保険料", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＡ保険料)
        End Sub
        
    End Class
    
End Class
