Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 住宅借入金特別控除Row
        Inherits Global.System.Data.DataRow
        
        Private table住宅借入金特別控除 As 住宅借入金特別控除DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日2_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日2_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日2_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日3_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日3_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日3_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日3_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日4_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日4_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日4_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日4_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日4_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日4_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日4_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日4_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日5_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日5_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日5_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日5_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日5_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日5_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日6_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日6_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日6_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日6_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日6_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日6_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日6_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日6_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日7_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日7_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日7_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日7_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日7_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日7_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日7_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日7_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日8_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日8_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日8_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日8_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日8_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日8_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日8_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日8_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日9_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日9_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日9_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日9_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日9_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日9_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日9_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日9_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日10_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日10_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日10_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日10_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日10_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日10_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日10_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日10_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日11_1() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日11_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日11_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日11_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日11_2() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.居住の用に供した日11_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '居住の用に供した日11_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.居住の用に供した日11_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率1() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率2() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率3() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率4() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率5() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率6() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率7() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率8() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率9() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率10() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率11() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率12() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率13() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率14() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率15() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率16() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率16Column) = value
            End Set
        End Property
        
    End Class
    
End Class
