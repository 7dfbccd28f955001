Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与11Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_給与11 As Q_給与11DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ_給与11.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q_賞与Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_賞与 As Q_賞与DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_賞与 = CType(Me.Table,Q_賞与DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所属コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.所属コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '所属コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.所属コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険厚生年金の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.健康保険厚生年金の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '健康保険厚生年金の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.健康保険厚生年金の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険40歳以上65歳未満に該当() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.介護保険40歳以上65歳未満に該当Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '介護保険40歳以上65歳未満に該当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.介護保険40歳以上65歳未満に該当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.雇用保険の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '雇用保険の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.雇用保険の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養家族数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.扶養家族数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '扶養家族数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.扶養家族数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前月の課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.前月の課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '前月の課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.前月の課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所得税率() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.所得税率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '所得税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.所得税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.賞与額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '賞与額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.賞与額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与及び諸手当の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.賞与及び諸手当の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '賞与及び諸手当の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.賞与及び諸手当の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他の非課税分() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.その他の非課税分Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 'その他の非課税分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.その他の非課税分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税額計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.非課税額計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '非課税額計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.非課税額計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.総支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '総支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.総支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.健康保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '健康保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.健康保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.介護保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '介護保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.介護保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.厚生年金保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '厚生年金保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.厚生年金保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.雇用保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '雇用保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.雇用保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料調整額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.社会保険料調整額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '社会保険料調整額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.社会保険料調整額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.社会保険料控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '社会保険料控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.社会保険料控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 源泉所得税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.源泉所得税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '源泉所得税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.源泉所得税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住民税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.住民税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '住民税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.住民税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税金等控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.税金等控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '税金等控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.税金等控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総控除額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.総控除額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '総控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.総控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税還付() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.税還付Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '税還付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.税還付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年末調整不足額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.年末調整不足額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '年末調整不足額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.年末調整不足額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 差引支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.差引支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '差引支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.差引支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 就業日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.就業日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '就業日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.就業日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.出勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '出勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.出勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有給休暇日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.有給休暇日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '有給休暇日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.有給休暇日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.特別日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '特別日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.特別日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 欠勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.欠勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '欠勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.欠勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 遅刻日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.遅刻日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '遅刻日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.遅刻日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代休日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.代休日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '代休日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.代休日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出勤時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.出勤時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '出勤時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.出勤時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与.残業時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与' にある列 '残業時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与.残業時間Column) = value
            End Set
        End Property
        
    End Class
    
End Class
