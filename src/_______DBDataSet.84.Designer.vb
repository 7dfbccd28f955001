Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収税額Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsB以下5Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.B以下5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetB以下5Null()
            Me(Me.table源泉徴収税額.B以下5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_1Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_1Null()
            Me(Me.table源泉徴収税額._税額の算式_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_2Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_2Null()
            Me(Me.table源泉徴収税額._税額の算式_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_3Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_3Null()
            Me(Me.table源泉徴収税額._税額の算式_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_4Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_4Null()
            Me(Me.table源泉徴収税額._税額の算式_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_5Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_5Null()
            Me(Me.table源泉徴収税額._税額の算式_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_税額の算式_6Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額._税額の算式_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_税額の算式_6Null()
            Me(Me.table源泉徴収税額._税額の算式_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税額の算式1Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.税額の算式1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税額の算式1Null()
            Me(Me.table源泉徴収税額.税額の算式1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税額の算式2Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.税額の算式2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税額の算式2Null()
            Me(Me.table源泉徴収税額.税額の算式2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税額の算式3Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.税額の算式3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税額の算式3Null()
            Me(Me.table源泉徴収税額.税額の算式3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税額の算式4Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.税額の算式4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税額の算式4Null()
            Me(Me.table源泉徴収税額.税額の算式4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税額の算式5Null() As Boolean
            Return Me.IsNull(Me.table源泉徴収税額.税額の算式5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税額の算式5Null()
            Me(Me.table源泉徴収税額.税額の算式5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 源泉徴収票Row
        Inherits Global.System.Data.DataRow
        
        Private table源泉徴収票 As 源泉徴収票DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table源泉徴収票 = CType(Me.Table,源泉徴収票DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 種別() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.支払金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '支払金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.支払金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除後の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.給与所得控除後の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '給与所得控除後の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.給与所得控除後の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所得控除後の額の合計額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.所得控除後の額の合計額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '所得控除後の額の合計額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.所得控除後の額の合計額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 源泉徴収税額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.源泉徴収税額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '源泉徴収税額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.源泉徴収税額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象配偶者有() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.控除対象配偶者有Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '控除対象配偶者有' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.控除対象配偶者有Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象配偶者無() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.控除対象配偶者無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '控除対象配偶者無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.控除対象配偶者無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象配偶者従有() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.控除対象配偶者従有Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '控除対象配偶者従有' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.控除対象配偶者従有Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象配偶者従無() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.控除対象配偶者従無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '控除対象配偶者従無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.控除対象配偶者従無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象配偶者老人() As String
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.控除対象配偶者老人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '控除対象配偶者老人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.控除対象配偶者老人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者特別控除額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.配偶者特別控除額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '配偶者特別控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.配偶者特別控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数特定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数特定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数特定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数特定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数従() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数従Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数従' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数従Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数老人内() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数老人内Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数老人内' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数老人内Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数老人() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数老人Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数老人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数老人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数老人従() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数老人従Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数老人従' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数老人従Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数その他() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数その他Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 扶養親族の数その他従() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.扶養親族の数その他従Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '扶養親族の数その他従' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.扶養親族の数その他従Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者の数特別内() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.障害者の数特別内Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '障害者の数特別内' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.障害者の数特別内Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者の数特別() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.障害者の数特別Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '障害者の数特別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.障害者の数特別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 障害者の数その他() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.障害者の数その他Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '障害者の数その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.障害者の数その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険料等の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.社会保険料等の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '社会保険料等の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.社会保険料等の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料の控除額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.生命保険料の控除額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '生命保険料の控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.生命保険料の控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 損害保険料等の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収票.損害保険料等の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収票' にある列 '損害保険料等の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収票.損害保険料等の金額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
