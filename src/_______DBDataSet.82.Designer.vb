Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与年調関連Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額8() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額9() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額10() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額11() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額12() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額13() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額14() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額15() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額16() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額17() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額18() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額19() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額20() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額21() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年調給与額22() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.年調給与額22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '年調給与額22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.年調給与額22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _計算式_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連._計算式_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式％9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連._計算式_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算式7() As Integer
            Get
                Try 
                    Return CType(Me(Me.table給与賞与年調関連.計算式7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '給与賞与年調関連' にある列 '計算式7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table給与賞与年調関連.計算式7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
