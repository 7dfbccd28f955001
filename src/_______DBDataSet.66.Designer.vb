Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与下期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_賞与下期Row)
        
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
            attribute2.FixedValue = "Q_賞与下期DataTable"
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
    Partial Public Class Q_賞与上期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_賞与上期Row)
        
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
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_賞与上期"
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
        Public ReadOnly Property 所属コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column所属コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 健康保険厚生年金の加入Column() As Global.System.Data.DataColumn
            Get
                Return Me.column健康保険厚生年金の加入
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険40歳以上65歳未満に該当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険40歳以上65歳未満に該当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雇用保険の加入Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雇用保険の加入
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養家族数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養家族数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前月の課税対象額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前月の課税対象額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 所得税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所得税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与及び諸手当の合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与及び諸手当の合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property その他の非課税分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の非課税分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 非課税額計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column非課税額計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 総支給額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column総支給額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 健康保険料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column健康保険料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 厚生年金保険料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column厚生年金保険料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雇用保険料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雇用保険料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 社会保険料調整額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社会保険料調整額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 社会保険料控除額の合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社会保険料控除額の合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税対象額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税対象額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 源泉所得税Column() As Global.System.Data.DataColumn
            Get
                Return Me.column源泉所得税
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住民税Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住民税
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税金等控除額の合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税金等控除額の合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 総控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column総控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税還付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税還付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年末調整不足額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年末調整不足額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 差引支給額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column差引支給額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 就業日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出勤日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日数
            End Get
        End Property
        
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
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_賞与上期Row
            Get
                Return CType(Me.Rows(index),Q_賞与上期Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与上期RowChanging As Q_賞与上期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与上期RowChanged As Q_賞与上期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与上期RowDeleting As Q_賞与上期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_賞与上期RowDeleted As Q_賞与上期RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_賞与上期Row(ByVal row As Q_賞与上期Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_賞与上期Row( _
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
                    ByVal 支給年月 As String) As Q_賞与上期Row
            Dim rowQ_賞与上期Row As Q_賞与上期Row = CType(Me.NewRow,Q_賞与上期Row)
            Dim columnValuesArray() As Object = New Object() {WoID, 所属コード, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, 前月の課税対象額, 所得税率, 賞与額, 賞与及び諸手当の合計, その他の非課税分, 非課税額計, 総支給額, 健康保険料, 介護保険料, 厚生年金保険料, 雇用保険料, 社会保険料調整額, 社会保険料控除額の合計, 課税対象額, 源泉所得税, 住民税, 税金等控除額の合計, 総控除額, 税還付, 年末調整不足額, 差引支給額, 就業日数, 出勤日数, 有給休暇日数, 特別日数, 欠勤日数, 遅刻日数, 代休日数, 出勤時間, 残業時間, 深夜残業時間, 休日出勤時間, 賞与月1, 賞与月2, 賞与月3, 賞与月4, 支給年月}
            rowQ_賞与上期Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_賞与上期Row)
            Return rowQ_賞与上期Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_賞与上期DataTable = CType(MyBase.Clone,Q_賞与上期DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_賞与上期DataTable()
        End Function
        
    End Class
    
End Class
