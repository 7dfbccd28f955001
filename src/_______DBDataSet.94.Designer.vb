Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 標準在級年数表Row
        Inherits Global.System.Data.DataRow
        
        Private table標準在級年数表 As 標準在級年数表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準4Null()
            Me(Me.table標準在級年数表.標準4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最長4Null() As Boolean
            Return Me.IsNull(Me.table標準在級年数表.最長4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最長4Null()
            Me(Me.table標準在級年数表.最長4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 扶養控除Row
        Inherits Global.System.Data.DataRow
        
        Private table扶養控除 As 扶養控除DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table扶養控除 = CType(Me.Table,扶養控除DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基礎控除() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.基礎控除Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '基礎控除' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.基礎控除Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除一般0() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.配偶者控除一般0Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '配偶者控除一般0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.配偶者控除一般0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除一般1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.配偶者控除一般1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '配偶者控除一般1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.配偶者控除一般1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.扶養控除一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '扶養控除一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.扶養控除一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除特定扶養親族() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.扶養控除特定扶養親族Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '扶養控除特定扶養親族' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.扶養控除特定扶養親族Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除老人扶養同居以外() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.扶養控除老人扶養同居以外Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '扶養控除老人扶養同居以外' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.扶養控除老人扶養同居以外Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除老人扶養同居() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.扶養控除老人扶養同居Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '扶養控除老人扶養同居' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.扶養控除老人扶養同居Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者控除一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.障害者控除一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '障害者控除一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.障害者控除一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者控除特別障害() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.障害者控除特別障害Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '障害者控除特別障害' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.障害者控除特別障害Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者控除同居特別障害者() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.障害者控除同居特別障害者Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '障害者控除同居特別障害者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.障害者控除同居特別障害者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡婦控除一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.寡婦控除一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '寡婦控除一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.寡婦控除一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡婦控除特別寡婦() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.寡婦控除特別寡婦Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '寡婦控除特別寡婦' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.寡婦控除特別寡婦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 寡夫控除() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.寡夫控除Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '寡夫控除' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.寡夫控除Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤労学生() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.勤労学生Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '勤労学生' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.勤労学生Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 適用年度() As String
            Get
                Try 
                    Return CType(Me(Me.table扶養控除.適用年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除' にある列 '適用年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除.適用年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is基礎控除Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.基礎控除Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set基礎控除Null()
            Me(Me.table扶養控除.基礎控除Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者控除一般0Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.配偶者控除一般0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者控除一般0Null()
            Me(Me.table扶養控除.配偶者控除一般0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者控除一般1Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.配偶者控除一般1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者控除一般1Null()
            Me(Me.table扶養控除.配偶者控除一般1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養控除一般Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.扶養控除一般Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養控除一般Null()
            Me(Me.table扶養控除.扶養控除一般Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養控除特定扶養親族Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.扶養控除特定扶養親族Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養控除特定扶養親族Null()
            Me(Me.table扶養控除.扶養控除特定扶養親族Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養控除老人扶養同居以外Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.扶養控除老人扶養同居以外Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養控除老人扶養同居以外Null()
            Me(Me.table扶養控除.扶養控除老人扶養同居以外Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is扶養控除老人扶養同居Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.扶養控除老人扶養同居Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set扶養控除老人扶養同居Null()
            Me(Me.table扶養控除.扶養控除老人扶養同居Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is障害者控除一般Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.障害者控除一般Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set障害者控除一般Null()
            Me(Me.table扶養控除.障害者控除一般Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is障害者控除特別障害Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.障害者控除特別障害Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set障害者控除特別障害Null()
            Me(Me.table扶養控除.障害者控除特別障害Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is障害者控除同居特別障害者Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.障害者控除同居特別障害者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set障害者控除同居特別障害者Null()
            Me(Me.table扶養控除.障害者控除同居特別障害者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is寡婦控除一般Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.寡婦控除一般Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set寡婦控除一般Null()
            Me(Me.table扶養控除.寡婦控除一般Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is寡婦控除特別寡婦Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.寡婦控除特別寡婦Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set寡婦控除特別寡婦Null()
            Me(Me.table扶養控除.寡婦控除特別寡婦Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is寡夫控除Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.寡夫控除Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set寡夫控除Null()
            Me(Me.table扶養控除.寡夫控除Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is勤労学生Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.勤労学生Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set勤労学生Null()
            Me(Me.table扶養控除.勤労学生Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is適用年度Null() As Boolean
            Return Me.IsNull(Me.table扶養控除.適用年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set適用年度Null()
            Me(Me.table扶養控除.適用年度Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 扶養控除サブRow
        Inherits Global.System.Data.DataRow
        
        Private table扶養控除サブ As 扶養控除サブDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table扶養控除サブ = CType(Me.Table,扶養控除サブDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.配偶者控除一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '配偶者控除一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.配偶者控除一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除老人() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.配偶者控除老人Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '配偶者控除老人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.配偶者控除老人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除障害者特別一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.配偶者控除障害者特別一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '配偶者控除障害者特別一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.配偶者控除障害者特別一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者控除障害者特別老人() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.配偶者控除障害者特別老人Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '配偶者控除障害者特別老人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.配偶者控除障害者特別老人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除一般() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.扶養控除一般Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '扶養控除一般' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.扶養控除一般Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養控除特定扶養() As Integer
            Get
                Try 
                    Return CType(Me(Me.table扶養控除サブ.扶養控除特定扶養Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '扶養控除サブ' にある列 '扶養控除特定扶養' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table扶養控除サブ.扶養控除特定扶養Column) = value
            End Set
        End Property
        
    End Class
    
End Class
