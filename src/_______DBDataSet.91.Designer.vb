Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 住宅借入金特別控除Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率17() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率18() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率19() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率20() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除率21() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除率21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除率21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除率21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額1() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額2() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額3() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額4() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額5() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額6() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額7() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額8() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額9() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額10() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額11() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額12() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額13() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額14() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額15() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額16() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額17() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額18() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額19() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額20() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 控除限度額21() As Double
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.控除限度額21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '控除限度額21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.控除限度額21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 適用年度() As String
            Get
                Try 
                    Return CType(Me(Me.table住宅借入金特別控除.適用年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '住宅借入金特別控除' にある列 '適用年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table住宅借入金特別控除.適用年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日1_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日1_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日1_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日1_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日1_2Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日1_2Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日2_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日2_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日2_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日2_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日2_2Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日2_2Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日3_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日3_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日3_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日3_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日3_2Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日3_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日3_2Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日3_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日4_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日4_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日4_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日4_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日4_2Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日4_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日4_2Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日4_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日5_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日5_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日5_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日5_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日5_2Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日5_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日5_2Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日5_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is居住の用に供した日6_1Null() As Boolean
            Return Me.IsNull(Me.table住宅借入金特別控除.居住の用に供した日6_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set居住の用に供した日6_1Null()
            Me(Me.table住宅借入金特別控除.居住の用に供した日6_1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
