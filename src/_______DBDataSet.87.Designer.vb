Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 事業者登録Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護老人福祉施設割引率() As Integer
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護老人福祉施設割引率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護老人福祉施設割引率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護老人福祉施設割引率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 基準該当事業所の介護報酬() As String
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.基準該当事業所の介護報酬Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '基準該当事業所の介護報酬' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.基準該当事業所の介護報酬Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅療養管理指導単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.居宅療養管理指導単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '居宅療養管理指導単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.居宅療養管理指導単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福祉用具貸与単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.福祉用具貸与単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '福祉用具貸与単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.福祉用具貸与単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅介護支援単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.居宅介護支援単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '居宅介護支援単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.居宅介護支援単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問看護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問看護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問看護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問看護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問リハビリ単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問リハビリ単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問リハビリ単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問リハビリ単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 通所リハビリ単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.通所リハビリ単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '通所リハビリ単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.通所リハビリ単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期入所生活介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.短期入所生活介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '短期入所生活介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.短期入所生活介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期入所療養単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.短期入所療養単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '短期入所療養単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.短期入所療養単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護福祉施設単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護福祉施設単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護福祉施設単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護福祉施設単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険施設単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護保険施設単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護保険施設単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護保険施設単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護療養施設単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護療養施設単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護療養施設単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護療養施設単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問入浴介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問入浴介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問入浴介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問入浴介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 通所介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.通所介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '通所介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.通所介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 痴呆対応型共同生活介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.痴呆対応型共同生活介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '痴呆対応型共同生活介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.痴呆対応型共同生活介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特定施設入所者生活介護単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.特定施設入所者生活介護単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '特定施設入所者生活介護単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.特定施設入所者生活介護単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問介護() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問介護Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問介護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問介護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問入浴介護() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問入浴介護Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問入浴介護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問入浴介護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問看護() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問看護Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問看護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問看護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 通所介護() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.通所介護Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '通所介護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.通所介護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 通所リハ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.通所リハColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '通所リハ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.通所リハColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福祉用具貸与() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.福祉用具貸与Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '福祉用具貸与' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.福祉用具貸与Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期入所生活() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.短期入所生活Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '短期入所生活' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.短期入所生活Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期入所療養介護() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.短期入所療養介護Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '短期入所療養介護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.短期入所療養介護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期入所療養介護老健() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.短期入所療養介護老健Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '短期入所療養介護老健' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.短期入所療養介護老健Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特定施設() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.特定施設Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '特定施設' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.特定施設Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅介護支援() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.居宅介護支援Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '居宅介護支援' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.居宅介護支援Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護老人福祉施設() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護老人福祉施設Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護老人福祉施設' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護老人福祉施設Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護老人保健施設() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護老人保健施設Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護老人保健施設' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護老人保健施設Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護療養型医療施設() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護療養型医療施設Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護療養型医療施設' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護療養型医療施設Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険施設共通() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.介護保険施設共通Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '介護保険施設共通' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.介護保険施設共通Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 実施年月() As String
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.実施年月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '実施年月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.実施年月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問介護特別地域加算() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問介護特別地域加算Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問介護特別地域加算' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問介護特別地域加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問入浴介護特別地域加算() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table事業者登録.訪問入浴介護特別地域加算Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '事業者登録' にある列 '訪問入浴介護特別地域加算' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table事業者登録.訪問入浴介護特別地域加算Column) = value
            End Set
        End Property
        
    End Class
    
End Class
