Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 能力給Row
        Inherits Global.System.Data.DataRow
        
        Private table能力給 As 能力給DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set号俸Null()
            Me(Me.table能力給.号俸Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 配偶者特別控除額Row
        Inherits Global.System.Data.DataRow
        
        Private table配偶者特別控除額 As 配偶者特別控除額DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table配偶者特別控除額 = CType(Me.Table,配偶者特別控除額DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者合計所得金額下限() As Integer
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除額.配偶者合計所得金額下限Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除額' にある列 '配偶者合計所得金額下限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除額.配偶者合計所得金額下限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者合計所得金額上限() As Integer
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除額.配偶者合計所得金額上限Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除額' にある列 '配偶者合計所得金額上限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除額.配偶者合計所得金額上限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除額.控除額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除額' にある列 '控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除額.控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 適用年度() As String
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除額.適用年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除額' にある列 '適用年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除額.適用年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者合計所得金額下限Null() As Boolean
            Return Me.IsNull(Me.table配偶者特別控除額.配偶者合計所得金額下限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者合計所得金額下限Null()
            Me(Me.table配偶者特別控除額.配偶者合計所得金額下限Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者合計所得金額上限Null() As Boolean
            Return Me.IsNull(Me.table配偶者特別控除額.配偶者合計所得金額上限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者合計所得金額上限Null()
            Me(Me.table配偶者特別控除額.配偶者合計所得金額上限Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is控除額Null() As Boolean
            Return Me.IsNull(Me.table配偶者特別控除額.控除額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set控除額Null()
            Me(Me.table配偶者特別控除額.控除額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is適用年度Null() As Boolean
            Return Me.IsNull(Me.table配偶者特別控除額.適用年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set適用年度Null()
            Me(Me.table配偶者特別控除額.適用年度Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 配偶者特別控除申告書Row
        Inherits Global.System.Data.DataRow
        
        Private table配偶者特別控除申告書 As 配偶者特別控除申告書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table配偶者特別控除申告書 = CType(Me.Table,配偶者特別控除申告書DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.配偶者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '配偶者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.配偶者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.給与所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '給与所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.給与所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.給与所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '給与所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.給与所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.給与所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '給与所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.給与所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.事業所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '事業所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.事業所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.事業所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '事業所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.事業所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.事業所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '事業所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.事業所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雑所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.雑所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '雑所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.雑所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雑所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.雑所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '雑所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.雑所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雑所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.雑所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '雑所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.雑所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配当所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.配当所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '配当所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.配当所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配当所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.配当所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '配当所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.配当所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配当所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.配当所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '配当所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.配当所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不動産所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.不動産所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '不動産所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.不動産所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不動産所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.不動産所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '不動産所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.不動産所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不動産所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.不動産所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '不動産所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.不動産所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退職所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.退職所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '退職所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.退職所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退職所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.退職所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '退職所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.退職所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退職所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.退職所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '退職所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.退職所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 上記以外の所得収入金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.上記以外の所得収入金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '上記以外の所得収入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.上記以外の所得収入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 上記以外の所得必要経費等() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.上記以外の所得必要経費等Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '上記以外の所得必要経費等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.上記以外の所得必要経費等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 上記以外の所得所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.上記以外の所得所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '上記以外の所得所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.上記以外の所得所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合計所得金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.合計所得金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '合計所得金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.合計所得金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 配偶者特別控除額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.配偶者特別控除額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '配偶者特別控除額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.配偶者特別控除額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除対象者の配偶者の有無() As String
            Get
                Try 
                    Return CType(Me(Me.table配偶者特別控除申告書.控除対象者の配偶者の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '配偶者特別控除申告書' にある列 '控除対象者の配偶者の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table配偶者特別控除申告書.控除対象者の配偶者の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWoIDNull() As Boolean
            Return Me.IsNull(Me.table配偶者特別控除申告書.WoIDColumn)
        End Function
        
    End Class
    
End Class
