Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWorkOrderDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退勤時刻() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.退勤時刻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '退勤時刻' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.退勤時刻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休憩時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.休憩時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '休憩時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.休憩時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 就労時間() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.就労時間Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '就労時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.就労時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 普通残業時間() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.普通残業時間Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '普通残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.普通残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業時間() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.深夜残業時間Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '深夜残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.深夜残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日出勤時間() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.休日出勤時間Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '休日出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.休日出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休祭日() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.休祭日Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '休祭日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.休祭日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤怠状況() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.勤怠状況Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '勤怠状況' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.勤怠状況Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総勤務時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.総勤務時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '総勤務時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.総勤務時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 土日休日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.土日休日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '土日休日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.土日休日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 実施年月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.実施年月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 '実施年月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.実施年月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblWorkOrderDetails.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblWorkOrderDetails' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWorkOrderDetails.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblWorkOrderRow() As tblWorkOrderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{369AEA5D-B3E7-4175-8F42-5342C7568804}")),tblWorkOrderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{369AEA5D-B3E7-4175-8F42-5342C7568804}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス実施者Row() As サービス実施者Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("サービス実施者tblWorkOrderDetails")),サービス実施者Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("サービス実施者tblWorkOrderDetails"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoIDNull() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.WoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWoIDNull()
            Me(Me.tabletblWorkOrderDetails.WoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoRowNull() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.WoRowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWoRowNull()
            Me(Me.tabletblWorkOrderDetails.WoRowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is作業日付Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.作業日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set作業日付Null()
            Me(Me.tabletblWorkOrderDetails.作業日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出勤時刻Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.出勤時刻Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出勤時刻Null()
            Me(Me.tabletblWorkOrderDetails.出勤時刻Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is退勤時刻Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.退勤時刻Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set退勤時刻Null()
            Me(Me.tabletblWorkOrderDetails.退勤時刻Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is休憩時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.休憩時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set休憩時間Null()
            Me(Me.tabletblWorkOrderDetails.休憩時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is就労時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.就労時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set就労時間Null()
            Me(Me.tabletblWorkOrderDetails.就労時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is普通残業時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.普通残業時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set普通残業時間Null()
            Me(Me.tabletblWorkOrderDetails.普通残業時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is深夜残業時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.深夜残業時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set深夜残業時間Null()
            Me(Me.tabletblWorkOrderDetails.深夜残業時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is休日出勤時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.休日出勤時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set休日出勤時間Null()
            Me(Me.tabletblWorkOrderDetails.休日出勤時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is休祭日Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.休祭日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set休祭日Null()
            Me(Me.tabletblWorkOrderDetails.休祭日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is勤怠状況Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.勤怠状況Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set勤怠状況Null()
            Me(Me.tabletblWorkOrderDetails.勤怠状況Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is総勤務時間Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.総勤務時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set総勤務時間Null()
            Me(Me.tabletblWorkOrderDetails.総勤務時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is土日休日数Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.土日休日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set土日休日数Null()
            Me(Me.tabletblWorkOrderDetails.土日休日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is実施年月Null() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.実施年月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set実施年月Null()
            Me(Me.tabletblWorkOrderDetails.実施年月Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tabletblWorkOrderDetails.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoNull()
            Me(Me.tabletblWorkOrderDetails.NoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZIPJISRow
        Inherits Global.System.Data.DataRow
        
        Private tableZIPJIS As ZIPJISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZIPJIS = CType(Me.Table,ZIPJISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YUBINOLD() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.YUBINOLDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'YUBINOLD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.YUBINOLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.ADD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'ADD1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.ADD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.ADD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'ADD2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.ADD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'CODE1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KANA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.KANA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'KANA1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.KANA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KANA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.KANA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'KANA2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.KANA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KANA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.KANA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'KANA3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.KANA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KANA4() As String
            Get
                Try 
                    Return CType(Me(Me.tableZIPJIS.KANA4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZIPJIS' にある列 'KANA4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZIPJIS.KANA4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
