Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与所得の源泉徴収税額表日額表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A11() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A12() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA1Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA1Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA2Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA2Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA3Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA3Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA4Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA4Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA５Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA５Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA6Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA6Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA7Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA7Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA8Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA8Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA9Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA9Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA10Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA10Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA11Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA11Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA12Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額表日額表.A12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA12Null()
            Me(Me.table給与所得の源泉徴収税額表日額表.A12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 給与所得控除後の給与等の金額表Row
        Inherits Global.System.Data.DataRow
        
        Private table給与所得控除後の給与等の金額表 As 給与所得控除後の給与等の金額表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table給与所得控除後の給与等の金額表 = CType(Me.Table,給与所得控除後の給与等の金額表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与等の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得控除後の給与等の金額表.給与等の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得控除後の給与等の金額表' にある列 '給与等の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得控除後の給与等の金額表.給与等の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除後の給与等の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得控除後の給与等の金額表.給与所得控除後の給与等の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得控除後の給与等の金額表' にある列 '給与所得控除後の給与等の金額' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得控除後の給与等の金額表.給与所得控除後の給与等の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is給与等の金額Null() As Boolean
            Return Me.IsNull(Me.table給与所得控除後の給与等の金額表.給与等の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set給与等の金額Null()
            Me(Me.table給与所得控除後の給与等の金額表.給与等の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is給与所得控除後の給与等の金額Null() As Boolean
            Return Me.IsNull(Me.table給与所得控除後の給与等の金額表.給与所得控除後の給与等の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set給与所得控除後の給与等の金額Null()
            Me(Me.table給与所得控除後の給与等の金額表.給与所得控除後の給与等の金額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 給与賞与シミュレーションARow
        Inherits Global.System.Data.DataRow
        
        Private table給与賞与シミュレーションA As 給与賞与シミュレーションADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table給与賞与シミュレーションA = CType(Me.Table,給与賞与シミュレーションADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年齢() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.年齢Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '年齢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.年齢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年齢給() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.年齢給Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '年齢給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.年齢給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 号俸() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.号俸Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '号俸' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.号俸Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 等級() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.等級Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '等級' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.等級Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 能力給() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.能力給Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '能力給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.能力給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.基本給Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給比例賞与額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.基本給比例賞与額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '基本給比例賞与額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.基本給比例賞与額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤務態度査定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.勤務態度査定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '勤務態度査定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.勤務態度査定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 自己啓発査定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.自己啓発査定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '自己啓発査定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.自己啓発査定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 顧客対応査定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.顧客対応査定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '顧客対応査定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.顧客対応査定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 報連相査定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.報連相査定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '報連相査定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.報連相査定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事務処理査定() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.事務処理査定Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '事務処理査定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.事務処理査定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 査定ポイント計() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.査定ポイント計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '査定ポイント計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.査定ポイント計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 実績給比例賞与額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.実績給比例賞与額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '実績給比例賞与額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.実績給比例賞与額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 賞与総額() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.賞与総額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '賞与総額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.賞与総額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 勤務態度() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.勤務態度Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '勤務態度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.勤務態度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 自己啓発() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.自己啓発Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '自己啓発' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.自己啓発Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 顧客対応() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与シミュレーションA.顧客対応Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与シミュレーションA' にある列 '顧客対応' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与シミュレーションA.顧客対応Column) = value
            End Set
        End Property
        
    End Class
    
End Class
