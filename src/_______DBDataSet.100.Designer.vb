Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class クエリ給与Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.休日残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '休日残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.休日残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.賞与Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '賞与' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.賞与Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与_時間外手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.給与_時間外手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '給与_時間外手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.給与_時間外手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 役職手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.役職手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '役職手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.役職手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 皆勤手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.皆勤手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '皆勤手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.皆勤手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.家族手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '家族手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.家族手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 業務手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.業務手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '業務手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.業務手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aaa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.aaaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'aaa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.aaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bbb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.bbbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'bbb' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.bbbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ccc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.cccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'ccc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.cccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ddd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.dddColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'ddd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.dddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.eeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'eee' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.eeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.fffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'fff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.fffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給及び諸手当の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.基本給及び諸手当の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '基本給及び諸手当の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.基本給及び諸手当の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.非課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '非課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.非課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他の非課税分() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.その他の非課税分Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'その他の非課税分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.その他の非課税分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税分賃金額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.非課税分賃金額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '非課税分賃金額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.非課税分賃金額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.総支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '総支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.総支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.健康保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '健康保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.健康保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.介護保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '介護保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.介護保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.厚生年金保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '厚生年金保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.厚生年金保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.雇用保険料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '雇用保険料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.雇用保険料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料調整額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.社会保険料調整額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '社会保険料調整額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.社会保険料調整額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.社会保険料控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '社会保険料控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.社会保険料控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税対象額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.課税対象額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 源泉所得税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.源泉所得税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '源泉所得税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.源泉所得税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住民税第1回目() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.住民税第1回目Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '住民税第1回目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.住民税第1回目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住民税第2回目以降() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.住民税第2回目以降Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '住民税第2回目以降' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.住民税第2回目以降Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ggg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.gggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'ggg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.gggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hhh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.hhhColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 'hhh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.hhhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 積立金() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.積立金Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '積立金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.積立金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税金等控除額の合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.税金等控除額の合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '税金等控除額の合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.税金等控除額の合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 総控除額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.総控除額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '総控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.総控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税還付() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.税還付Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '税還付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.税還付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年末調整不足額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.年末調整不足額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '年末調整不足額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.年末調整不足額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 差引支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableクエリ給与.差引支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'クエリ給与' にある列 '差引支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableクエリ給与.差引支給額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
