Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 介護支援事業者Row
        Inherits Global.System.Data.DataRow
        
        Private table介護支援事業者 As 介護支援事業者DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メールアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.table介護支援事業者.メールアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護支援事業者' にある列 'メールアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table介護支援事業者.メールアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set整理番号Null()
            Me(Me.table介護支援事業者.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is事業所番号Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.事業所番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set事業所番号Null()
            Me(Me.table介護支援事業者.事業所番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is事業所名Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.事業所名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set事業所名Null()
            Me(Me.table介護支援事業者.事業所名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set郵便番号Null()
            Me(Me.table介護支援事業者.郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me.table介護支援事業者.住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is連絡先Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.連絡先Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set連絡先Null()
            Me(Me.table介護支援事業者.連絡先Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is担当Null() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.担当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set担当Null()
            Me(Me.table介護支援事業者.担当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメールアドレスNull() As Boolean
            Return Me.IsNull(Me.table介護支援事業者.メールアドレスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメールアドレスNull()
            Me(Me.table介護支援事業者.メールアドレスColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 管理者パスワードRow
        Inherits Global.System.Data.DataRow
        
        Private table管理者パスワード As 管理者パスワードDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table管理者パスワード = CType(Me.Table,管理者パスワードDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.table管理者パスワード.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '管理者パスワード' にある列 'Password' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table管理者パスワード.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.table管理者パスワード.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPasswordNull()
            Me(Me.table管理者パスワード.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 基本データRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table基本データ = CType(Me.Table,基本データDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table基本データ.WoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 'WoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.WoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労働契約締結() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.労働契約締結Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '労働契約締結' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.労働契約締結Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険資格取得() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.社会保険資格取得Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '社会保険資格取得' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.社会保険資格取得Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険資格取得() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.雇用保険資格取得Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '雇用保険資格取得' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.雇用保険資格取得Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _給与所得者の扶養控除等_異動_申告書提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ._給与所得者の扶養控除等_異動_申告書提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '給与所得者の扶養控除等（異動）申告書提出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ._給与所得者の扶養控除等_異動_申告書提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得者の源泉徴収票提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.給与所得者の源泉徴収票提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '給与所得者の源泉徴収票提出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.給与所得者の源泉徴収票提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 転勤等による特別徴収届出書提出() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.転勤等による特別徴収届出書提出Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '転勤等による特別徴収届出書提出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.転勤等による特別徴収届出書提出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 社会保険資格喪失手続き() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.社会保険資格喪失手続きColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '社会保険資格喪失手続き' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.社会保険資格喪失手続きColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 雇用保険資格喪失手続き() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.雇用保険資格喪失手続きColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '雇用保険資格喪失手続き' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.雇用保険資格喪失手続きColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 給与所得の源泉徴収表交付() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.給与所得の源泉徴収表交付Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '給与所得の源泉徴収表交付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.給与所得の源泉徴収表交付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 退職所得の源泉徴収票交付() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.退職所得の源泉徴収票交付Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '退職所得の源泉徴収票交付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.退職所得の源泉徴収票交付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基本給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.基本給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.日給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '日給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.日給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時給() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.時給Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '時給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.時給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 深夜残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.深夜残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '深夜残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.深夜残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 休日残業単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.休日残業単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '休日残業単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.休日残業単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.家族手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '家族手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.家族手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 業務手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.業務手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '業務手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.業務手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 役職手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.役職手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '役職手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.役職手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 皆勤手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.皆勤手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '皆勤手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.皆勤手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非課税分交通費() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.非課税分交通費Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '非課税分交通費' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.非課税分交通費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険標準報酬月額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.健康保険標準報酬月額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '健康保険標準報酬月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.健康保険標準報酬月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 健康保険標準報酬日額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table基本データ.健康保険標準報酬日額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '健康保険標準報酬日額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.健康保険標準報酬日額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _健康保険_厚生年金の加入() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ._健康保険_厚生年金の加入Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '健康保険・厚生年金の加入' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ._健康保険_厚生年金の加入Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険40歳以上65歳未満に該当() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table基本データ.介護保険40歳以上65歳未満に該当Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '基本データ' にある列 '介護保険40歳以上65歳未満に該当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table基本データ.介護保険40歳以上65歳未満に該当Column) = value
            End Set
        End Property
        
    End Class
    
End Class
