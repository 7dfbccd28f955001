Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与シミュレーションBRow
        Inherits Global.System.Data.DataRow
        
        Private table給与賞与シミュレーションB As 給与賞与シミュレーションBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set支給年月Null()
            Me(Me.table給与賞与シミュレーションB.支給年月Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 給与賞与年調関連Row
        Inherits Global.System.Data.DataRow
        
        Private table給与賞与年調関連 As 給与賞与年調関連DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table給与賞与年調関連 = CType(Me.Table,給与賞与年調関連DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険第2号被保険者該当健康保険料率() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.介護保険第2号被保険者該当健康保険料率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '介護保険第2号被保険者該当健康保険料率' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.介護保険第2号被保険者該当健康保険料率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険第2号被保険者非該当健康保険料率() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.介護保険第2号被保険者非該当健康保険料率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '介護保険第2号被保険者非該当健康保険料率' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.介護保険第2号被保険者非該当健康保険料率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険料率() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.介護保険料率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '介護保険料率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.介護保険料率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険料率() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.厚生年金保険料率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '厚生年金保険料率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.厚生年金保険料率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料率() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.雇用保険料率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '雇用保険料率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.雇用保険料率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険料率社員負担分() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.雇用保険料率社員負担分Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '雇用保険料率社員負担分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.雇用保険料率社員負担分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った生命保険料6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った生命保険料6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った生命保険料6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った生命保険料6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料控除額1() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.生命保険料控除額1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '生命保険料控除額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.生命保険料控除額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料控除額2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.生命保険料控除額2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '生命保険料控除額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.生命保険料控除額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料控除額3() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.生命保険料控除額3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '生命保険料控除額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.生命保険料控除額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料控除額4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.生命保険料控除額4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '生命保険料控除額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.生命保険料控除額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生命保険料控除額5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.生命保険料控除額5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '生命保険料控除額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.生命保険料控除額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払った損害保険料8() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.支払った損害保険料8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '支払った損害保険料8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.支払った損害保険料8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期損害保険料控除額1() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.短期損害保険料控除額1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '短期損害保険料控除額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.短期損害保険料控除額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期損害保険料控除額2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.短期損害保険料控除額2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '短期損害保険料控除額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.短期損害保険料控除額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期損害保険料控除額3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.短期損害保険料控除額3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '短期損害保険料控除額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.短期損害保険料控除額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期損害保険料控除額1() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.長期損害保険料控除額1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '長期損害保険料控除額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.長期損害保険料控除額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期損害保険料控除額2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.長期損害保険料控除額2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '長期損害保険料控除額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.長期損害保険料控除額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期損害保険料控除額3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.長期損害保険料控除額3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '長期損害保険料控除額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.長期損害保険料控除額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日1() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日2() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日3() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
