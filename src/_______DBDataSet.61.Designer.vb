Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Q_サービス実施者DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_サービス実施者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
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
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 連絡先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 携帯電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column携帯電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnE_Mail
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
        Public ReadOnly Property 勤務時間開始1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間開始1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間終了1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間終了1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間開始2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間開始2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間終了2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間終了2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間開始3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間開始3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間終了3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間終了3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間開始4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間開始4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務時間終了4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務時間終了4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 資格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column資格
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
        Public ReadOnly Property StaffIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStaffID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WagesBasedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesBasedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務形態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 部署役職Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部署役職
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
        Public ReadOnly Property 土日祝祭日以外会社指定年間休日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column土日祝祭日以外会社指定年間休日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与の種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与の種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 時給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 月給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column月給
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Q_サービス実施者Row
            Get
                Return CType(Me.Rows(index),Q_サービス実施者Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_サービス実施者Row(ByVal row As Q_サービス実施者Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_サービス実施者Row( _
                    ByVal 整理番号 As Integer,  _
                    ByVal よみ As String,  _
                    ByVal 氏名 As String,  _
                    ByVal 生年月日 As String,  _
                    ByVal 年齢 As Integer,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 住所 As String,  _
                    ByVal 連絡先 As String,  _
                    ByVal 携帯電話番号 As String,  _
                    ByVal Fax As String,  _
                    ByVal _E_Mail As String,  _
                    ByVal 出勤日月 As Boolean,  _
                    ByVal 出勤日火 As Boolean,  _
                    ByVal 出勤日水 As Boolean,  _
                    ByVal 出勤日木 As Boolean,  _
                    ByVal 出勤日金 As Boolean,  _
                    ByVal 出勤日土 As Boolean,  _
                    ByVal 出勤日日 As Boolean,  _
                    ByVal 勤務時間開始1 As String,  _
                    ByVal 勤務時間終了1 As String,  _
                    ByVal 勤務時間開始2 As String,  _
                    ByVal 勤務時間終了2 As String,  _
                    ByVal 勤務時間開始3 As String,  _
                    ByVal 勤務時間終了3 As String,  _
                    ByVal 勤務時間開始4 As String,  _
                    ByVal 勤務時間終了4 As String,  _
                    ByVal 資格 As String,  _
                    ByVal 実施年月 As String,  _
                    ByVal StaffID As Integer,  _
                    ByVal WagesBasedOn As Short,  _
                    ByVal 勤務形態 As String,  _
                    ByVal 部署役職 As String,  _
                    ByVal 配偶者氏名 As String,  _
                    ByVal 土日祝祭日以外会社指定年間休日数 As Integer,  _
                    ByVal 給与の種類 As Integer,  _
                    ByVal 時給 As Decimal,  _
                    ByVal 日給 As Decimal,  _
                    ByVal 月給 As Decimal) As Q_サービス実施者Row
            Dim rowQ_サービス実施者Row As Q_サービス実施者Row = CType(Me.NewRow,Q_サービス実施者Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, よみ, 氏名, 生年月日, 年齢, 郵便番号, 住所, 連絡先, 携帯電話番号, Fax, _E_Mail, 出勤日月, 出勤日火, 出勤日水, 出勤日木, 出勤日金, 出勤日土, 出勤日日, 勤務時間開始1, 勤務時間終了1, 勤務時間開始2, 勤務時間終了2, 勤務時間開始3, 勤務時間終了3, 勤務時間開始4, 勤務時間終了4, 資格, 実施年月, StaffID, WagesBasedOn, 勤務形態, 部署役職, 配偶者氏名, 土日祝祭日以外会社指定年間休日数, 給与の種類, 時給, 日給, 月給}
            rowQ_サービス実施者Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_サービス実施者Row)
            Return rowQ_サービス実施者Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_サービス実施者DataTable = CType(MyBase.Clone,Q_サービス実施者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_サービス実施者DataTable()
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
        Public Function NewQ_サービス実施者Row() As Q_サービス実施者Row
            Return CType(Me.NewRow,Q_サービス実施者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_サービス実施者Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_サービス実施者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_サービス実施者RowChanged(Me, New Q_サービス実施者RowChangeEvent(CType(e.Row,Q_サービス実施者Row), e.Action))
        End Sub
        
    End Class
    
End Class
