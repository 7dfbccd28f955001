Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与年調関連Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日4() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日5() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日6() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日7() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日8() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日9() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日10() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日11() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居住の用に供した日12() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.居住の用に供した日12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '居住の用に供した日12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.居住の用に供した日12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率1() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率2() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率3() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率4() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率5() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率6() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率7() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率8() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率9() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率10() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率11() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率12() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除率12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除率12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除率12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額2() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額8() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額9() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額10() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額11() As Double
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額12() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.控除限度額12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '控除限度額12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.控除限度額12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所得要件() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.所得要件Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '所得要件' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.所得要件Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 床面積要件() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.床面積要件Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '床面積要件' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.床面積要件Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住宅借金制度実施年() As String
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.住宅借金制度実施年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '住宅借金制度実施年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.住宅借金制度実施年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
