Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_サービス実施者Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set部署役職Null()
            Me(Me.tableQ_サービス実施者.部署役職Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is配偶者氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.配偶者氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set配偶者氏名Null()
            Me(Me.tableQ_サービス実施者.配偶者氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is土日祝祭日以外会社指定年間休日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.土日祝祭日以外会社指定年間休日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set土日祝祭日以外会社指定年間休日数Null()
            Me(Me.tableQ_サービス実施者.土日祝祭日以外会社指定年間休日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is給与の種類Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.給与の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set給与の種類Null()
            Me(Me.tableQ_サービス実施者.給与の種類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is時給Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.時給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set時給Null()
            Me(Me.tableQ_サービス実施者.時給Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日給Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.日給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日給Null()
            Me(Me.tableQ_サービス実施者.日給Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is月給Null() As Boolean
            Return Me.IsNull(Me.tableQ_サービス実施者.月給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set月給Null()
            Me(Me.tableQ_サービス実施者.月給Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q_基本データRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ_基本データ As Q_基本データDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_基本データ = CType(Me.Table,Q_基本データDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労働契約締結() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.労働契約締結Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '労働契約締結' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.労働契約締結Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険資格取得() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.社会保険資格取得Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '社会保険資格取得' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.社会保険資格取得Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険資格取得() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.雇用保険資格取得Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '雇用保険資格取得' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.雇用保険資格取得Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得者の扶養控除等_異動_申告書提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ._給与所得者の扶養控除等_異動_申告書提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '給与所得者の扶養控除等（異動）申告書提出' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ._給与所得者の扶養控除等_異動_申告書提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得者の源泉徴収票提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.給与所得者の源泉徴収票提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '給与所得者の源泉徴収票提出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.給与所得者の源泉徴収票提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 転勤等による特別徴収届出書提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.転勤等による特別徴収届出書提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '転勤等による特別徴収届出書提出' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.転勤等による特別徴収届出書提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険資格喪失手続き() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.社会保険資格喪失手続きColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '社会保険資格喪失手続き' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.社会保険資格喪失手続きColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険資格喪失手続き() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.雇用保険資格喪失手続きColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '雇用保険資格喪失手続き' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.雇用保険資格喪失手続きColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得の源泉徴収表交付() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.給与所得の源泉徴収表交付Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '給与所得の源泉徴収表交付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.給与所得の源泉徴収表交付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退職所得の源泉徴収票交付() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.退職所得の源泉徴収票交付Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '退職所得の源泉徴収票交付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.退職所得の源泉徴収票交付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.基本給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.日給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '日給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.日給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.時給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '時給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.時給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.深夜残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '深夜残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.深夜残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.休日残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '休日残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.休日残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.家族手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '家族手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.家族手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 業務手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.業務手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '業務手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.業務手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 役職手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.役職手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '役職手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.役職手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 皆勤手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.皆勤手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '皆勤手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.皆勤手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.非課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '非課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.非課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険標準報酬月額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.健康保険標準報酬月額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '健康保険標準報酬月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.健康保険標準報酬月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険標準報酬日額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.健康保険標準報酬日額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '健康保険標準報酬日額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.健康保険標準報酬日額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _健康保険_厚生年金の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ._健康保険_厚生年金の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '健康保険・厚生年金の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ._健康保険_厚生年金の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険40歳以上65歳未満に該当() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.介護保険40歳以上65歳未満に該当Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '介護保険40歳以上65歳未満に該当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.介護保険40歳以上65歳未満に該当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険標準報酬月額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.厚生年金保険標準報酬月額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '厚生年金保険標準報酬月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.厚生年金保険標準報酬月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 厚生年金保険標準報酬日額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.厚生年金保険標準報酬日額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '厚生年金保険標準報酬日額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.厚生年金保険標準報酬日額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_基本データ.雇用保険の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_基本データ' にある列 '雇用保険の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_基本データ.雇用保険の加入Column) = value
            End Set
        End Property
        
    End Class
    
End Class
