Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 賞与Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.総支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '総支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.総支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.健康保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '健康保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.健康保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.介護保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '介護保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.介護保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.厚生年金保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '厚生年金保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.厚生年金保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.雇用保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '雇用保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.雇用保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料調整額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.社会保険料調整額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '社会保険料調整額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.社会保険料調整額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.社会保険料控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '社会保険料控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.社会保険料控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 源泉所得税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.源泉所得税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '源泉所得税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.源泉所得税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住民税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.住民税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '住民税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.住民税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税金等控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.税金等控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '税金等控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.税金等控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総控除額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.総控除額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '総控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.総控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税還付() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.税還付Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '税還付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.税還付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年末調整不足額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.年末調整不足額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '年末調整不足額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.年末調整不足額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 差引支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table賞与.差引支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '差引支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.差引支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 就業日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.就業日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '就業日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.就業日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.出勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '出勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.出勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有給休暇日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.有給休暇日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '有給休暇日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.有給休暇日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.特別日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '特別日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.特別日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 欠勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.欠勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '欠勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.欠勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 遅刻日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.遅刻日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '遅刻日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.遅刻日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代休日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.代休日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '代休日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.代休日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.出勤時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.残業時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.深夜残業時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '深夜残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.深夜残業時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日出勤時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.休日出勤時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '休日出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.休日出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与月1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.賞与月1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '賞与月1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.賞与月1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与月2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.賞与月2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '賞与月2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.賞与月2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与月3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.賞与月3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '賞与月3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.賞与月3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与月4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table賞与.賞与月4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '賞与月4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.賞与月4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支給年月() As String
            Get
                Try 
                    Return CType(Me(Me.table賞与.支給年月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '賞与' にある列 '支給年月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table賞与.支給年月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoIDNull() As Boolean
            Return Me.IsNull(Me.table賞与.WoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWoIDNull()
            Me(Me.table賞与.WoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is所属コードNull() As Boolean
            Return Me.IsNull(Me.table賞与.所属コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set所属コードNull()
            Me(Me.table賞与.所属コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is健康保険厚生年金の加入Null() As Boolean
            Return Me.IsNull(Me.table賞与.健康保険厚生年金の加入Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set健康保険厚生年金の加入Null()
            Me(Me.table賞与.健康保険厚生年金の加入Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護保険40歳以上65歳未満に該当Null() As Boolean
            Return Me.IsNull(Me.table賞与.介護保険40歳以上65歳未満に該当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護保険40歳以上65歳未満に該当Null()
            Me(Me.table賞与.介護保険40歳以上65歳未満に該当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is雇用保険の加入Null() As Boolean
            Return Me.IsNull(Me.table賞与.雇用保険の加入Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set雇用保険の加入Null()
            Me(Me.table賞与.雇用保険の加入Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養家族数Null() As Boolean
            Return Me.IsNull(Me.table賞与.扶養家族数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養家族数Null()
            Me(Me.table賞与.扶養家族数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前月の課税対象額Null() As Boolean
            Return Me.IsNull(Me.table賞与.前月の課税対象額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前月の課税対象額Null()
            Me(Me.table賞与.前月の課税対象額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is所得税率Null() As Boolean
            Return Me.IsNull(Me.table賞与.所得税率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set所得税率Null()
            Me(Me.table賞与.所得税率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与額Null() As Boolean
            Return Me.IsNull(Me.table賞与.賞与額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set賞与額Null()
            Me(Me.table賞与.賞与額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is賞与及び諸手当の合計Null() As Boolean
            Return Me.IsNull(Me.table賞与.賞与及び諸手当の合計Column)
        End Function
        
    End Class
    
End Class
