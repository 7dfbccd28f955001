Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収票Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住宅借入金等特別控除額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.住宅借入金等特別控除額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '住宅借入金等特別控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.住宅借入金等特別控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調定率控除額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.年調定率控除額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '年調定率控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.年調定率控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 国民年金保険料等の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.国民年金保険料等の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '国民年金保険料等の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.国民年金保険料等の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者の合計所得() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.配偶者の合計所得Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '配偶者の合計所得' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.配偶者の合計所得Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 個人年金保険料の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.個人年金保険料の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '個人年金保険料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.個人年金保険料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期損害保険料の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.長期損害保険料の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '長期損害保険料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.長期損害保険料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 未成年者() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.未成年者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '未成年者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.未成年者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 乙類() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.乙類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '乙類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.乙類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人が障害者特別() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.本人が障害者特別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '本人が障害者特別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.本人が障害者特別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人が障害者その他() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.本人が障害者その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '本人が障害者その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.本人が障害者その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 老年者() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.老年者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '老年者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.老年者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡婦一般() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.寡婦一般Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '寡婦一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.寡婦一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡婦特別() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.寡婦特別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '寡婦特別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.寡婦特別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡夫() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.寡夫Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '寡夫' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.寡夫Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤労学生() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.勤労学生Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '勤労学生' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.勤労学生Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 死亡退職() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.死亡退職Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '死亡退職' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.死亡退職Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 災害者() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.災害者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '災害者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.災害者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 外国人() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.外国人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '外国人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.外国人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 中途就職() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.中途就職Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '中途就職' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.中途就職Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 中途退職() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.中途退職Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '中途退職' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.中途退職Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 中途就退職年() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.中途就退職年Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '中途就退職年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.中途就退職年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 中途就退職月() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.中途就退職月Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '中途就退職月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.中途就退職月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 中途就退職日() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.中途就退職日Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '中途就退職日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.中途就退職日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 実施年度() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.実施年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '実施年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.実施年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoIDNull() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.WoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWoIDNull()
            Me(Me.table源泉徴収票.WoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.table源泉徴収票.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is種別Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set種別Null()
            Me(Me.table源泉徴収票.種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is支払金額Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.支払金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set支払金額Null()
            Me(Me.table源泉徴収票.支払金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is給与所得控除後の金額Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.給与所得控除後の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set給与所得控除後の金額Null()
            Me(Me.table源泉徴収票.給与所得控除後の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is所得控除後の額の合計額Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.所得控除後の額の合計額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set所得控除後の額の合計額Null()
            Me(Me.table源泉徴収票.所得控除後の額の合計額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is源泉徴収税額Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.源泉徴収税額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set源泉徴収税額Null()
            Me(Me.table源泉徴収票.源泉徴収税額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除対象配偶者有Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.控除対象配偶者有Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除対象配偶者有Null()
            Me(Me.table源泉徴収票.控除対象配偶者有Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除対象配偶者無Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.控除対象配偶者無Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除対象配偶者無Null()
            Me(Me.table源泉徴収票.控除対象配偶者無Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除対象配偶者従有Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.控除対象配偶者従有Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除対象配偶者従有Null()
            Me(Me.table源泉徴収票.控除対象配偶者従有Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除対象配偶者従無Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.控除対象配偶者従無Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除対象配偶者従無Null()
            Me(Me.table源泉徴収票.控除対象配偶者従無Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除対象配偶者老人Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.控除対象配偶者老人Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除対象配偶者老人Null()
            Me(Me.table源泉徴収票.控除対象配偶者老人Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者特別控除額Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.配偶者特別控除額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者特別控除額Null()
            Me(Me.table源泉徴収票.配偶者特別控除額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養親族の数特定Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.扶養親族の数特定Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養親族の数特定Null()
            Me(Me.table源泉徴収票.扶養親族の数特定Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養親族の数従Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.扶養親族の数従Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養親族の数従Null()
            Me(Me.table源泉徴収票.扶養親族の数従Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養親族の数老人内Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収票.扶養親族の数老人内Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養親族の数老人内Null()
            Me(Me.table源泉徴収票.扶養親族の数老人内Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
