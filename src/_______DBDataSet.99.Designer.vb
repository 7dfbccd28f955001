Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_保険料控除申告書Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_保険料控除申告書 As Q_保険料控除申告書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set個人年金加入者掛金Null()
            Me(Me.tableQ_保険料控除申告書.個人年金加入者掛金Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is心身障害者扶養共済制度に基づく契約Null() As Boolean
            Return Me.IsNull(Me.tableQ_保険料控除申告書.心身障害者扶養共済制度に基づく契約Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set心身障害者扶養共済制度に基づく契約Null()
            Me(Me.tableQ_保険料控除申告書.心身障害者扶養共済制度に基づく契約Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class qryWorkOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryWorkOrder As qryWorkOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryWorkOrder = CType(Me.Table,qryWorkOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StaffID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.StaffIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 'StaffID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.StaffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesBasedOn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.WagesBasedOnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 'WagesBasedOn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.WagesBasedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤務形態() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.勤務形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 '勤務形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.勤務形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.基本給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時給() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.時給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 '時給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.時給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日給() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWorkOrder.日給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'qryWorkOrder' にある列 '日給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWorkOrder.日給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoIDNull() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.WoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWoIDNull()
            Me(Me.tableqryWorkOrder.WoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStaffIDNull() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.StaffIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStaffIDNull()
            Me(Me.tableqryWorkOrder.StaffIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableqryWorkOrder.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWagesBasedOnNull() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.WagesBasedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWagesBasedOnNull()
            Me(Me.tableqryWorkOrder.WagesBasedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is勤務形態Null() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.勤務形態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set勤務形態Null()
            Me(Me.tableqryWorkOrder.勤務形態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is基本給Null() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.基本給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set基本給Null()
            Me(Me.tableqryWorkOrder.基本給Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is時給Null() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.時給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set時給Null()
            Me(Me.tableqryWorkOrder.時給Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日給Null() As Boolean
            Return Me.IsNull(Me.tableqryWorkOrder.日給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日給Null()
            Me(Me.tableqryWorkOrder.日給Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class クエリ給与Row
        Inherits Global.System.Data.DataRow
        
        Private tableクエリ給与 As クエリ給与DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableクエリ給与 = CType(Me.Table,クエリ給与DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所属コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.所属コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '所属コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.所属コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 就業日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.就業日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '就業日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.就業日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.出勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '出勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.出勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有給休暇日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.有給休暇日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '有給休暇日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.有給休暇日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有給休暇取得日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.有給休暇取得日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '有給休暇取得日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.有給休暇取得日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.特別日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '特別日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.特別日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 欠勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.欠勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '欠勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.欠勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 遅刻日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.遅刻日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '遅刻日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.遅刻日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代休日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.代休日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '代休日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.代休日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.出勤時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所定労働時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.所定労働時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '所定労働時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.所定労働時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.残業時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.深夜残業時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '深夜残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.深夜残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日出勤時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.休日出勤時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '休日出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.休日出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.基本給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.時給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '時給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.時給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.日給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '日給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.日給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.深夜残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '深夜残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.深夜残業単価Column) = value
            End Set
        End Property
        
    End Class
    
End Class
