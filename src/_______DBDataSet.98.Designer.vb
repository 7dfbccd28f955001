Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与下期Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set就業日数Null()
            Me(Me.tableQ_賞与下期.就業日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出勤日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.出勤日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出勤日数Null()
            Me(Me.tableQ_賞与下期.出勤日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is有給休暇日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.有給休暇日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set有給休暇日数Null()
            Me(Me.tableQ_賞与下期.有給休暇日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is特別日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.特別日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set特別日数Null()
            Me(Me.tableQ_賞与下期.特別日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is欠勤日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.欠勤日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set欠勤日数Null()
            Me(Me.tableQ_賞与下期.欠勤日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is遅刻日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.遅刻日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set遅刻日数Null()
            Me(Me.tableQ_賞与下期.遅刻日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is代休日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.代休日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set代休日数Null()
            Me(Me.tableQ_賞与下期.代休日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出勤時間Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.出勤時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出勤時間Null()
            Me(Me.tableQ_賞与下期.出勤時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is残業時間Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.残業時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set残業時間Null()
            Me(Me.tableQ_賞与下期.残業時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is深夜残業時間Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.深夜残業時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set深夜残業時間Null()
            Me(Me.tableQ_賞与下期.深夜残業時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is休日出勤時間Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.休日出勤時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set休日出勤時間Null()
            Me(Me.tableQ_賞与下期.休日出勤時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与月1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.賞与月1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set賞与月1Null()
            Me(Me.tableQ_賞与下期.賞与月1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与月2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.賞与月2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set賞与月2Null()
            Me(Me.tableQ_賞与下期.賞与月2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与月3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.賞与月3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set賞与月3Null()
            Me(Me.tableQ_賞与下期.賞与月3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与月4Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.賞与月4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set賞与月4Null()
            Me(Me.tableQ_賞与下期.賞与月4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is支給年月Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与下期.支給年月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set支給年月Null()
            Me(Me.tableQ_賞与下期.支給年月Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q_賞与上期Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_賞与上期 As Q_賞与上期DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_賞与上期 = CType(Me.Table,Q_賞与上期DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所属コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.所属コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '所属コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.所属コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険厚生年金の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.健康保険厚生年金の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '健康保険厚生年金の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.健康保険厚生年金の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険40歳以上65歳未満に該当() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.介護保険40歳以上65歳未満に該当Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '介護保険40歳以上65歳未満に該当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.介護保険40歳以上65歳未満に該当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.雇用保険の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '雇用保険の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.雇用保険の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養家族数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.扶養家族数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '扶養家族数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.扶養家族数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前月の課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.前月の課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '前月の課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.前月の課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所得税率() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.所得税率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '所得税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.所得税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.賞与額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '賞与額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.賞与額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与及び諸手当の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.賞与及び諸手当の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '賞与及び諸手当の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.賞与及び諸手当の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他の非課税分() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.その他の非課税分Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 'その他の非課税分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.その他の非課税分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税額計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.非課税額計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '非課税額計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.非課税額計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.総支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '総支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.総支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.健康保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '健康保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.健康保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.介護保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '介護保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.介護保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.厚生年金保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '厚生年金保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.厚生年金保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.雇用保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '雇用保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.雇用保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料調整額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.社会保険料調整額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '社会保険料調整額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.社会保険料調整額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.社会保険料控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '社会保険料控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.社会保険料控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 源泉所得税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.源泉所得税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '源泉所得税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.源泉所得税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住民税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.住民税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '住民税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.住民税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税金等控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与上期.税金等控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与上期' にある列 '税金等控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与上期.税金等控除額の合計Column) = value
            End Set
        End Property
        
    End Class
    
End Class
