Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 健康保険料額表Row
        Inherits Global.System.Data.DataRow
        
        Private table健康保険料額表 As 健康保険料額表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護保険第2号被保険者該当被保険者負担分Null()
            Me(Me.table健康保険料額表.介護保険第2号被保険者該当被保険者負担分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is適用年度Null() As Boolean
            Return Me.IsNull(Me.table健康保険料額表.適用年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set適用年度Null()
            Me(Me.table健康保険料額表.適用年度Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 源泉徴収税額Row
        Inherits Global.System.Data.DataRow
        
        Private table源泉徴収税額 As 源泉徴収税額DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table源泉徴収税額 = CType(Me.Table,源泉徴収税額DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以上1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以上1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以上1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以上1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以上2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以上2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以上2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以上2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以上3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以上3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以上3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以上3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以上4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以上4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以上4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以上4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以上5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以上5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以上5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以上5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以下1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以下1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以下1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以下1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以下2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以下2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以下2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以下2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以下3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以下3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以下3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以下3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以下4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以下4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以下4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以下4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A以下5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.A以下5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'A以下5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.A以下5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得控除の額_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._給与所得控除の額_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額％1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._給与所得控除の額_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得控除の額_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._給与所得控除の額_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額％2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._給与所得控除の額_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得控除の額_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._給与所得控除の額_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額％3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._給与所得控除の額_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得控除の額_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._給与所得控除の額_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額％4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._給与所得控除の額_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得控除の額_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._給与所得控除の額_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額％5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._給与所得控除の額_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除の額1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.給与所得控除の額1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.給与所得控除の額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除の額2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.給与所得控除の額2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.給与所得控除の額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除の額3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.給与所得控除の額3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.給与所得控除の額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除の額4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.給与所得控除の額4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.給与所得控除の額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得控除の額5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.給与所得控除の額5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '給与所得控除の額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.給与所得控除の額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 別表第二1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.別表第二1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '別表第二1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.別表第二1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 別表第二2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.別表第二2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '別表第二2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.別表第二2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 別表第二3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.別表第二3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '別表第二3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.別表第二3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以上6() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以上6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以上6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以上6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以下1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以下1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以下1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以下1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以下2() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以下2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以下2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以下2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以下3() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以下3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以下3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以下3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以下4() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以下4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以下4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以下4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B以下5() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額.B以下5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 'B以下5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額.B以下5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _税額の算式_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.table源泉徴収税額._税額の算式_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '源泉徴収税額' にある列 '税額の算式％1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table源泉徴収税額._税額の算式_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
