Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 源泉徴収票DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収票Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数老人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数老人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数老人従Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数老人従
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数その他Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数その他
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養親族の数その他従Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養親族の数その他従
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者の数特別内Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者の数特別内
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者の数特別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者の数特別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者の数その他Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者の数その他
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 社会保険料等の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社会保険料等の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 生命保険料の控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生命保険料の控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 損害保険料等の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column損害保険料等の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住宅借入金等特別控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅借入金等特別控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年調定率控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年調定率控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 国民年金保険料等の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column国民年金保険料等の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者の合計所得Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者の合計所得
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 個人年金保険料の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column個人年金保険料の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 長期損害保険料の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column長期損害保険料の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 未成年者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column未成年者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 乙類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column乙類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 本人が障害者特別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本人が障害者特別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 本人が障害者その他Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本人が障害者その他
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 老年者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column老年者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡婦一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡婦一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡婦特別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡婦特別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡夫Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡夫
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤労学生Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤労学生
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 死亡退職Column() As Global.System.Data.DataColumn
            Get
                Return Me.column死亡退職
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 災害者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column災害者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 外国人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column外国人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 中途就職Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中途就職
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 中途退職Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中途退職
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 中途就退職年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中途就退職年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 中途就退職月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中途就退職月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 中途就退職日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中途就退職日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実施年度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実施年度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 源泉徴収票Row
            Get
                Return CType(Me.Rows(index),源泉徴収票Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add源泉徴収票Row(ByVal row As 源泉徴収票Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add源泉徴収票Row( _
                    ByVal WoID As Integer,  _
                    ByVal 氏名 As String,  _
                    ByVal 種別 As String,  _
                    ByVal 支払金額 As Integer,  _
                    ByVal 給与所得控除後の金額 As Integer,  _
                    ByVal 所得控除後の額の合計額 As Integer,  _
                    ByVal 源泉徴収税額 As Integer,  _
                    ByVal 控除対象配偶者有 As String,  _
                    ByVal 控除対象配偶者無 As String,  _
                    ByVal 控除対象配偶者従有 As String,  _
                    ByVal 控除対象配偶者従無 As String,  _
                    ByVal 控除対象配偶者老人 As String,  _
                    ByVal 配偶者特別控除額 As Integer,  _
                    ByVal 扶養親族の数特定 As Integer,  _
                    ByVal 扶養親族の数従 As Integer,  _
                    ByVal 扶養親族の数老人内 As Integer,  _
                    ByVal 扶養親族の数老人 As Integer,  _
                    ByVal 扶養親族の数老人従 As Integer,  _
                    ByVal 扶養親族の数その他 As Integer,  _
                    ByVal 扶養親族の数その他従 As Integer,  _
                    ByVal 障害者の数特別内 As Integer,  _
                    ByVal 障害者の数特別 As Integer,  _
                    ByVal 障害者の数その他 As Integer,  _
                    ByVal 社会保険料等の金額 As Integer,  _
                    ByVal 生命保険料の控除額 As Integer,  _
                    ByVal 損害保険料等の金額 As Integer,  _
                    ByVal 住宅借入金等特別控除額 As Integer,  _
                    ByVal 年調定率控除額 As Integer,  _
                    ByVal 国民年金保険料等の金額 As Integer,  _
                    ByVal 配偶者の合計所得 As Integer,  _
                    ByVal 個人年金保険料の金額 As Integer,  _
                    ByVal 長期損害保険料の金額 As Integer,  _
                    ByVal 未成年者 As String,  _
                    ByVal 乙類 As String,  _
                    ByVal 本人が障害者特別 As String,  _
                    ByVal 本人が障害者その他 As String,  _
                    ByVal 老年者 As String,  _
                    ByVal 寡婦一般 As String,  _
                    ByVal 寡婦特別 As String,  _
                    ByVal 寡夫 As String,  _
                    ByVal 勤労学生 As String,  _
                    ByVal 死亡退職 As String,  _
                    ByVal 災害者 As String,  _
                    ByVal 外国人 As String,  _
                    ByVal 中途就職 As String,  _
                    ByVal 中途退職 As String,  _
                    ByVal 中途就退職年 As Integer,  _
                    ByVal 中途就退職月 As Integer,  _
                    ByVal 中途就退職日 As Integer,  _
                    ByVal 実施年度 As String) As 源泉徴収票Row
            Dim row源泉徴収票Row As 源泉徴収票Row = CType(Me.NewRow,源泉徴収票Row)
            Dim columnValuesArray() As Object = New Object() {WoID, 氏名, 種別, 支払金額, 給与所得控除後の金額, 所得控除後の額の合計額, 源泉徴収税額, 控除対象配偶者有, 控除対象配偶者無, 控除対象配偶者従有, 控除対象配偶者従無, 控除対象配偶者老人, 配偶者特別控除額, 扶養親族の数特定, 扶養親族の数従, 扶養親族の数老人内, 扶養親族の数老人, 扶養親族の数老人従, 扶養親族の数その他, 扶養親族の数その他従, 障害者の数特別内, 障害者の数特別, 障害者の数その他, 社会保険料等の金額, 生命保険料の控除額, 損害保険料等の金額, 住宅借入金等特別控除額, 年調定率控除額, 国民年金保険料等の金額, 配偶者の合計所得, 個人年金保険料の金額, 長期損害保険料の金額, 未成年者, 乙類, 本人が障害者特別, 本人が障害者その他, 老年者, 寡婦一般, 寡婦特別, 寡夫, 勤労学生, 死亡退職, 災害者, 外国人, 中途就職, 中途退職, 中途就退職年, 中途就退職月, 中途就退職日, 実施年度}
            row源泉徴収票Row.ItemArray = columnValuesArray
            Me.Rows.Add(row源泉徴収票Row)
            Return row源泉徴収票Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 源泉徴収票DataTable = CType(MyBase.Clone,源泉徴収票DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 源泉徴収票DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column種別 = MyBase.Columns("種別")
            Me.column支払金額 = MyBase.Columns("支払金額")
            Me.column給与所得控除後の金額 = MyBase.Columns("給与所得控除後の金額")
            Me.column所得控除後の額の合計額 = MyBase.Columns("所得控除後の額の合計額")
            Me.column源泉徴収税額 = MyBase.Columns("源泉徴収税額")
            Me.column控除対象配偶者有 = MyBase.Columns("控除対象配偶者有")
            Me.column控除対象配偶者無 = MyBase.Columns("控除対象配偶者無")
            Me.column控除対象配偶者従有 = MyBase.Columns("控除対象配偶者従有")
            Me.column控除対象配偶者従無 = MyBase.Columns("控除対象配偶者従無")
            Me.column控除対象配偶者老人 = MyBase.Columns("控除対象配偶者老人")
            Me.column配偶者特別控除額 = MyBase.Columns("配偶者特別控除額")
            Me.column扶養親族の数特定 = MyBase.Columns("扶養親族の数特定")
            Me.column扶養親族の数従 = MyBase.Columns("扶養親族の数従")
            Me.column扶養親族の数老人内 = MyBase.Columns("扶養親族の数老人内")
            Me.column扶養親族の数老人 = MyBase.Columns("扶養親族の数老人")
            Me.column扶養親族の数老人従 = MyBase.Columns("扶養親族の数老人従")
            Me.column扶養親族の数その他 = MyBase.Columns("扶養親族の数その他")
            Me.column扶養親族の数その他従 = MyBase.Columns("扶養親族の数その他従")
            Me.column障害者の数特別内 = MyBase.Columns("障害者の数特別内")
            Me.column障害者の数特別 = MyBase.Columns("障害者の数特別")
            Me.column障害者の数その他 = MyBase.Columns("障害者の数その他")
            Me.column社会保険料等の金額 = MyBase.Columns("社会保険料等の金額")
            Me.column生命保険料の控除額 = MyBase.Columns("生命保険料の控除額")
            Me.column損害保険料等の金額 = MyBase.Columns("損害保険料等の金額")
            Me.column住宅借入金等特別控除額 = MyBase.Columns("住宅借入金等特別控除額")
            Me.column年調定率控除額 = MyBase.Columns("年調定率控除額")
            Me.column国民年金保険料等の金額 = MyBase.Columns("国民年金保険料等の金額")
            Me.column配偶者の合計所得 = MyBase.Columns("配偶者の合計所得")
            Me.column個人年金保険料の金額 = MyBase.Columns("個人年金保険料の金額")
            Me.column長期損害保険料の金額 = MyBase.Columns("長期損害保険料の金額")
            Me.column未成年者 = MyBase.Columns("未成年者")
            Me.column乙類 = MyBase.Columns("乙類")
            Me.column本人が障害者特別 = MyBase.Columns("本人が障害者特別")
            Me.column本人が障害者その他 = MyBase.Columns("本人が障害者その他")
            Me.column老年者 = MyBase.Columns("老年者")
            Me.column寡婦一般 = MyBase.Columns("寡婦一般")
            Me.column寡婦特別 = MyBase.Columns("寡婦特別")
            Me.column寡夫 = MyBase.Columns("寡夫")
            Me.column勤労学生 = MyBase.Columns("勤労学生")
            Me.column死亡退職 = MyBase.Columns("死亡退職")
            Me.column災害者 = MyBase.Columns("災害者")
            Me.column外国人 = MyBase.Columns("外国人")
            Me.column中途就職 = MyBase.Columns("中途就職")
            Me.column中途退職 = MyBase.Columns("中途退職")
            Me.column中途就退職年 = MyBase.Columns("中途就退職年")
            Me.column中途就退職月 = MyBase.Columns("中途就退職月")
            Me.column中途就退職日 = MyBase.Columns("中途就退職日")
            Me.column実施年度 = MyBase.Columns("実施年度")
        End Sub
        
    End Class
    
End Class
