Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与所得の源泉徴収税額日額表Row
        Inherits Global.System.Data.DataRow
        
        Private table給与所得の源泉徴収税額日額表 As 給与所得の源泉徴収税額日額表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA8Null()
            Me(Me.table給与所得の源泉徴収税額日額表.A8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA9Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額日額表.A9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA9Null()
            Me(Me.table給与所得の源泉徴収税額日額表.A9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA10Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額日額表.A10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA10Null()
            Me(Me.table給与所得の源泉徴収税額日額表.A10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA11Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額日額表.A11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA11Null()
            Me(Me.table給与所得の源泉徴収税額日額表.A11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA12Null() As Boolean
            Return Me.IsNull(Me.table給与所得の源泉徴収税額日額表.A12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA12Null()
            Me(Me.table給与所得の源泉徴収税額日額表.A12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _給与所得の源泉徴収税額表_月額表_Row
        Inherits Global.System.Data.DataRow
        
        Private _table給与所得の源泉徴収税額表_月額表_ As _給与所得の源泉徴収税額表_月額表_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table給与所得の源泉徴収税額表_月額表_ = CType(Me.Table,_給与所得の源泉徴収税額表_月額表_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T3() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T4() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T5() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T6() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T7() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T8() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T9() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T10() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.T10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 'T10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.T10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 乙() As Double
            Get
                Try 
                    Return CType(Me(Me._table給与所得の源泉徴収税額表_月額表_.乙Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表(月額表)' にある列 '乙' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table給与所得の源泉徴収税額表_月額表_.乙Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT1Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT1Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT2Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT2Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT3Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT3Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT4Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT4Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT5Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT5Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT6Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT6Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT7Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT7Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT8Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT8Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT9Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT9Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT10Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.T10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetT10Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.T10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is乙Null() As Boolean
            Return Me.IsNull(Me._table給与所得の源泉徴収税額表_月額表_.乙Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set乙Null()
            Me(Me._table給与所得の源泉徴収税額表_月額表_.乙Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 給与所得の源泉徴収税額表日額表Row
        Inherits Global.System.Data.DataRow
        
        Private table給与所得の源泉徴収税額表日額表 As 給与所得の源泉徴収税額表日額表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table給与所得の源泉徴収税額表日額表 = CType(Me.Table,給与所得の源泉徴収税額表日額表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A５() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A５Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A8() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A9() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A10() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与所得の源泉徴収税額表日額表.A10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与所得の源泉徴収税額表日額表' にある列 'A10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与所得の源泉徴収税額表日額表.A10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
