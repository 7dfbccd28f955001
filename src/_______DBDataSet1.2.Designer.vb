Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 事業者登録DataTable
        Inherits Global.System.Data.TypedTableBase(Of 事業者登録Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add事業者登録Row(ByVal 居宅サービス事業者 As String, ByVal 居宅サービス事業所番号 As String, ByVal 郵便番号 As String, ByVal 所在地 As String, ByVal 連絡先 As String, ByVal 級地区分 As String, ByVal サービス識別 As String, ByVal 訪問介護割引率 As Integer, ByVal 訪問入浴割引率 As Integer, ByVal 通所介護割引率 As Integer, ByVal 短期入所生活割引率 As Integer, ByVal 痴呆対応型割引率 As Integer, ByVal 特定施設割引率 As Integer, ByVal 介護老人福祉施設割引率 As Integer, ByVal 基準該当事業所の介護報酬 As String, ByVal 居宅療養管理指導単価 As Decimal, ByVal 福祉用具貸与単価 As Decimal, ByVal 居宅介護支援単価 As Decimal, ByVal 訪問看護単価 As Decimal, ByVal 訪問リハビリ単価 As Decimal, ByVal 通所リハビリ単価 As Decimal, ByVal 短期入所生活介護単価 As Decimal, ByVal 短期入所療養単価 As Decimal, ByVal 介護福祉施設単価 As Decimal, ByVal 介護保険施設単価 As Decimal, ByVal 介護療養施設単価 As Decimal, ByVal 訪問介護単価 As Decimal, ByVal 訪問入浴介護単価 As Decimal, ByVal 通所介護単価 As Decimal, ByVal 痴呆対応型共同生活介護単価 As Decimal, ByVal 特定施設入所者生活介護単価 As Decimal, ByVal 表示 As Boolean, ByVal 訪問介護 As Boolean, ByVal 訪問入浴介護 As Boolean, ByVal 訪問看護 As Boolean, ByVal 通所介護 As Boolean, ByVal 通所リハ As Boolean, ByVal 福祉用具貸与 As Boolean, ByVal 短期入所生活 As Boolean, ByVal 短期入所療養介護 As Boolean, ByVal 短期入所療養介護老健 As Boolean, ByVal 特定施設 As Boolean, ByVal 居宅介護支援 As Boolean, ByVal 介護老人福祉施設 As Boolean, ByVal 介護老人保健施設 As Boolean, ByVal 介護療養型医療施設 As Boolean, ByVal 介護保険施設共通 As Boolean, ByVal 実施年月 As String, ByVal 訪問介護特別地域加算 As Boolean, ByVal 訪問入浴介護特別地域加算 As Boolean, ByVal 訪問看護施設等の区分 As Integer, ByVal 訪問看護特別地域加算 As Boolean, ByVal 訪問看護緊急時訪問看護加算 As Boolean, ByVal 訪問看護特別管理体制 As Boolean, ByVal 通所介護施設等の区分 As Integer, ByVal 通所介護機能訓練指導体制 As Boolean, ByVal 通所介護食事提供体制 As Boolean, ByVal 通所介護入浴介助体制 As Boolean, ByVal 通所介護特別入浴介助体制 As Boolean, ByVal 通所介護送迎体制 As Boolean, ByVal 通所リハ施設等の区分 As Integer, ByVal 通所リハ食事提供体制 As Boolean, ByVal 通所リハ入浴介助体制 As Boolean, ByVal 通所リハ特別入浴介助体制 As Boolean, ByVal 通所リハ送迎体制 As Boolean, ByVal 福祉用具貸与特別地域加算 As Integer, ByVal 短期入所生活介護施設等の区分 As Integer, ByVal 短期入所生活介護人員配置区分 As Integer, ByVal 短期入所生活介護機能訓練指導体制 As Boolean, ByVal 短期入所生活介護夜間勤務条件基準 As Integer, ByVal 短期入所生活介護送迎体制 As Boolean, ByVal 短期入所療養介護老健施設等の区分 As Integer, ByVal 短期入所療養介護老健人員配置区分 As Integer, ByVal 短期入所療養介護老健リハビリ加算状況体制 As Boolean, ByVal 短期入所療養介護老健痴呆専門棟 As Boolean, ByVal 短期入所療養介護老健送迎体制 As Boolean, ByVal 短期入所療養介護施設等の区分 As Integer, ByVal 短期入所療養介護病院療養型人員配置区分 As Integer, ByVal 短期入所療養介護病院療養型療養環境基準 As Integer, ByVal 短期入所療養介護病院療養型医師の配置基準 As Integer, ByVal 短期入所療養介護病院療養型夜間勤務条件基準 As Integer, ByVal 短期入所療養介護病院療養型送迎体制 As Boolean, ByVal 短期入所療養介護診療所療養型人員配置区分 As Integer, ByVal 短期入所療養介護診療所療養型療養環境基準 As Integer, ByVal 短期入所療養介護診療所療養型送迎体制 As Boolean, ByVal 短期入所療養介護痴呆疾患型人員配置区分 As Integer, ByVal 短期入所療養介護痴呆疾患型送迎体制 As Boolean, ByVal 短期入所療養介護基準適合診療所型送迎体制 As Boolean, ByVal 特定施設入所者生活介護施設等の区分 As Integer, ByVal 特定施設入所者生活介護機能訓練指導体制 As Boolean, ByVal 居宅介護支援特別地域加算 As Boolean, ByVal 介護老人福祉施設施設等の区分 As Integer, ByVal 介護老人福祉施設施人員配置区分 As Integer, ByVal 介護老人福祉施設施機能訓練指導体制 As Boolean, ByVal 介護老人福祉施設施常勤専従医師配置 As Boolean, ByVal 介護老人福祉施設施精神科医師定期的療養指導 As Boolean, ByVal 介護老人福祉施設施夜間勤務条件基準 As Integer, ByVal 介護老人保健施設人員配置区分 As Integer, ByVal 介護老人保健施リハビリの加算状況 As Integer, ByVal 介護老人保健施痴呆専門棟 As Integer, ByVal 介護療養型医療施設施設等の区分 As Integer, ByVal 介護療養型医療施設療養型人員配置区分 As Integer, ByVal 介護療養型医療施設療養型療養環境基準 As Integer, ByVal 介護療養型医療施設療養型医師の配置基準 As Integer, ByVal 介護療養型医療施設療養型夜間勤務条件基準 As Integer, ByVal 介護療養型医療施設診療所型人員配置区分 As Integer, ByVal 介護療養型医療施設診療所型療養環境基準 As Integer, ByVal 介護療養型医療施設痴呆疾患型型人員配置区分 As Integer, ByVal 介護保健施設共通食事提供の状況 As Integer, ByVal メールアドレス As String, ByVal 給料支払日 As String, ByVal 報酬支払先名 As String, ByVal 報酬支払い先住所 As String) As 事業者登録Row
            Dim rowData As 事業者登録Row = CType(Me.NewRow,事業者登録Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 居宅サービス事業者, 居宅サービス事業所番号, 郵便番号, 所在地, 連絡先, 級地区分, サービス識別, 訪問介護割引率, 訪問入浴割引率, 通所介護割引率, 短期入所生活割引率, 痴呆対応型割引率, 特定施設割引率, 介護老人福祉施設割引率, 基準該当事業所の介護報酬, 居宅療養管理指導単価, 福祉用具貸与単価, 居宅介護支援単価, 訪問看護単価, 訪問リハビリ単価, 通所リハビリ単価, 短期入所生活介護単価, 短期入所療養単価, 介護福祉施設単価, 介護保険施設単価, 介護療養施設単価, 訪問介護単価, 訪問入浴介護単価, 通所介護単価, 痴呆対応型共同生活介護単価, 特定施設入所者生活介護単価, 表示, 訪問介護, 訪問入浴介護, 訪問看護, 通所介護, 通所リハ, 福祉用具貸与, 短期入所生活, 短期入所療養介護, 短期入所療養介護老健, 特定施設, 居宅介護支援, 介護老人福祉施設, 介護老人保健施設, 介護療養型医療施設, 介護保険施設共通, 実施年月, 訪問介護特別地域加算, 訪問入浴介護特別地域加算, 訪問看護施設等の区分, 訪問看護特別地域加算, 訪問看護緊急時訪問看護加算, 訪問看護特別管理体制, 通所介護施設等の区分, 通所介護機能訓練指導体制, 通所介護食事提供体制, 通所介護入浴介助体制, 通所介護特別入浴介助体制, 通所介護送迎体制, 通所リハ施設等の区分, 通所リハ食事提供体制, 通所リハ入浴介助体制, 通所リハ特別入浴介助体制, 通所リハ送迎体制, 福祉用具貸与特別地域加算, 短期入所生活介護施設等の区分, 短期入所生活介護人員配置区分, 短期入所生活介護機能訓練指導体制, 短期入所生活介護夜間勤務条件基準, 短期入所生活介護送迎体制, 短期入所療養介護老健施設等の区分, 短期入所療養介護老健人員配置区分, 短期入所療養介護老健リハビリ加算状況体制, 短期入所療養介護老健痴呆専門棟, 短期入所療養介護老健送迎体制, 短期入所療養介護施設等の区分, 短期入所療養介護病院療養型人員配置区分, 短期入所療養介護病院療養型療養環境基準, 短期入所療養介護病院療養型医師の配置基準, 短期入所療養介護病院療養型夜間勤務条件基準, 短期入所療養介護病院療養型送迎体制, 短期入所療養介護診療所療養型人員配置区分, 短期入所療養介護診療所療養型療養環境基準, 短期入所療養介護診療所療養型送迎体制, 短期入所療養介護痴呆疾患型人員配置区分, 短期入所療養介護痴呆疾患型送迎体制, 短期入所療養介護基準適合診療所型送迎体制, 特定施設入所者生活介護施設等の区分, 特定施設入所者生活介護機能訓練指導体制, 居宅介護支援特別地域加算, 介護老人福祉施設施設等の区分, 介護老人福祉施設施人員配置区分, 介護老人福祉施設施機能訓練指導体制, 介護老人福祉施設施常勤専従医師配置, 介護老人福祉施設施精神科医師定期的療養指導, 介護老人福祉施設施夜間勤務条件基準, 介護老人保健施設人員配置区分, 介護老人保健施リハビリの加算状況, 介護老人保健施痴呆専門棟, 介護療養型医療施設施設等の区分, 介護療養型医療施設療養型人員配置区分, 介護療養型医療施設療養型療養環境基準, 介護療養型医療施設療養型医師の配置基準, 介護療養型医療施設療養型夜間勤務条件基準, 介護療養型医療施設診療所型人員配置区分, 介護療養型医療施設診療所型療養環境基準, 介護療養型医療施設痴呆疾患型型人員配置区分, 介護保健施設共通食事提供の状況, メールアドレス, 給料支払日, 報酬支払先名, 報酬支払い先住所}
            rowData.ItemArray = columnValuesArray
            Me.Rows.Add(rowData)
            Return rowData
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 事業者登録DataTable = CType(MyBase.Clone,事業者登録DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 事業者登録DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.column居宅サービス事業者 = MyBase.Columns("居宅サービス事業者")
            Me.column居宅サービス事業所番号 = MyBase.Columns("居宅サービス事業所番号")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column所在地 = MyBase.Columns("所在地")
            Me.column連絡先 = MyBase.Columns("連絡先")
            Me.column級地区分 = MyBase.Columns("級地区分")
            Me.columnサービス識別 = MyBase.Columns("サービス識別")
            Me.column訪問介護割引率 = MyBase.Columns("訪問介護割引率")
            Me.column訪問入浴割引率 = MyBase.Columns("訪問入浴割引率")
            Me.column通所介護割引率 = MyBase.Columns("通所介護割引率")
            Me.column短期入所生活割引率 = MyBase.Columns("短期入所生活割引率")
            Me.column痴呆対応型割引率 = MyBase.Columns("痴呆対応型割引率")
            Me.column特定施設割引率 = MyBase.Columns("特定施設割引率")
            Me.column介護老人福祉施設割引率 = MyBase.Columns("介護老人福祉施設割引率")
            Me.column基準該当事業所の介護報酬 = MyBase.Columns("基準該当事業所の介護報酬")
            Me.column居宅療養管理指導単価 = MyBase.Columns("居宅療養管理指導単価")
            Me.column福祉用具貸与単価 = MyBase.Columns("福祉用具貸与単価")
            Me.column居宅介護支援単価 = MyBase.Columns("居宅介護支援単価")
            Me.column訪問看護単価 = MyBase.Columns("訪問看護単価")
            Me.column訪問リハビリ単価 = MyBase.Columns("訪問リハビリ単価")
            Me.column通所リハビリ単価 = MyBase.Columns("通所リハビリ単価")
            Me.column短期入所生活介護単価 = MyBase.Columns("短期入所生活介護単価")
            Me.column短期入所療養単価 = MyBase.Columns("短期入所療養単価")
            Me.column介護福祉施設単価 = MyBase.Columns("介護福祉施設単価")
            Me.column介護保険施設単価 = MyBase.Columns("介護保険施設単価")
            Me.column介護療養施設単価 = MyBase.Columns("介護療養施設単価")
            Me.column訪問介護単価 = MyBase.Columns("訪問介護単価")
            Me.column訪問入浴介護単価 = MyBase.Columns("訪問入浴介護単価")
            Me.column通所介護単価 = MyBase.Columns("通所介護単価")
            Me.column痴呆対応型共同生活介護単価 = MyBase.Columns("痴呆対応型共同生活介護単価")
            Me.column特定施設入所者生活介護単価 = MyBase.Columns("特定施設入所者生活介護単価")
            Me.column表示 = MyBase.Columns("表示")
            Me.column訪問介護 = MyBase.Columns("訪問介護")
            Me.column訪問入浴介護 = MyBase.Columns("訪問入浴介護")
            Me.column訪問看護 = MyBase.Columns("訪問看護")
            Me.column通所介護 = MyBase.Columns("通所介護")
            Me.column通所リハ = MyBase.Columns("通所リハ")
            Me.column福祉用具貸与 = MyBase.Columns("福祉用具貸与")
            Me.column短期入所生活 = MyBase.Columns("短期入所生活")
            Me.column短期入所療養介護 = MyBase.Columns("短期入所療養介護")
            Me.column短期入所療養介護老健 = MyBase.Columns("短期入所療養介護老健")
            Me.column特定施設 = MyBase.Columns("特定施設")
            Me.column居宅介護支援 = MyBase.Columns("居宅介護支援")
            Me.column介護老人福祉施設 = MyBase.Columns("介護老人福祉施設")
            Me.column介護老人保健施設 = MyBase.Columns("介護老人保健施設")
            Me.column介護療養型医療施設 = MyBase.Columns("介護療養型医療施設")
            Me.column介護保険施設共通 = MyBase.Columns("介護保険施設共通")
            Me.column実施年月 = MyBase.Columns("実施年月")
            Me.column訪問介護特別地域加算 = MyBase.Columns("訪問介護特別地域加算")
            Me.column訪問入浴介護特別地域加算 = MyBase.Columns("訪問入浴介護特別地域加算")
            Me.column訪問看護施設等の区分 = MyBase.Columns("訪問看護施設等の区分")
            Me.column訪問看護特別地域加算 = MyBase.Columns("訪問看護特別地域加算")
            Me.column訪問看護緊急時訪問看護加算 = MyBase.Columns("訪問看護緊急時訪問看護加算")
            Me.column訪問看護特別管理体制 = MyBase.Columns("訪問看護特別管理体制")
            Me.column通所介護施設等の区分 = MyBase.Columns("通所介護施設等の区分")
            Me.column通所介護機能訓練指導体制 = MyBase.Columns("通所介護機能訓練指導体制")
            Me.column通所介護食事提供体制 = MyBase.Columns("通所介護食事提供体制")
            Me.column通所介護入浴介助体制 = MyBase.Columns("通所介護入浴介助体制")
            Me.column通所介護特別入浴介助体制 = MyBase.Columns("通所介護特別入浴介助体制")
            Me.column通所介護送迎体制 = MyBase.Columns("通所介護送迎体制")
            Me.column通所リハ施設等の区分 = MyBase.Columns("通所リハ施設等の区分")
            Me.column通所リハ食事提供体制 = MyBase.Columns("通所リハ食事提供体制")
            Me.column通所リハ入浴介助体制 = MyBase.Columns("通所リハ入浴介助体制")
            Me.column通所リハ特別入浴介助体制 = MyBase.Columns("通所リハ特別入浴介助体制")
            Me.column通所リハ送迎体制 = MyBase.Columns("通所リハ送迎体制")
            Me.column福祉用具貸与特別地域加算 = MyBase.Columns("福祉用具貸与特別地域加算")
            Me.column短期入所生活介護施設等の区分 = MyBase.Columns("短期入所生活介護施設等の区分")
            Me.column短期入所生活介護人員配置区分 = MyBase.Columns("短期入所生活介護人員配置区分")
            Me.column短期入所生活介護機能訓練指導体制 = MyBase.Columns("短期入所生活介護機能訓練指導体制")
            Me.column短期入所生活介護夜間勤務条件基準 = MyBase.Columns("短期入所生活介護夜間勤務条件基準")
            Me.column短期入所生活介護送迎体制 = MyBase.Columns("短期入所生活介護送迎体制")
            Me.column短期入所療養介護老健施設等の区分 = MyBase.Columns("短期入所療養介護老健施設等の区分")
            Me.column短期入所療養介護老健人員配置区分 = MyBase.Columns("短期入所療養介護老健人員配置区分")
            Me.column短期入所療養介護老健リハビリ加算状況体制 = MyBase.Columns("短期入所療養介護老健リハビリ加算状況体制")
            Me.column短期入所療養介護老健痴呆専門棟 = MyBase.Columns("短期入所療養介護老健痴呆専門棟")
            Me.column短期入所療養介護老健送迎体制 = MyBase.Columns("短期入所療養介護老健送迎体制")
            Me.column短期入所療養介護施設等の区分 = MyBase.Columns("短期入所療養介護施設等の区分")
            Me.column短期入所療養介護病院療養型人員配置区分 = MyBase.Columns("短期入所療養介護病院療養型人員配置区分")
            Me.column短期入所療養介護病院療養型療養環境基準 = MyBase.Columns("短期入所療養介護病院療養型療養環境基準")
            Me.column短期入所療養介護病院療養型医師の配置基準 = MyBase.Columns("短期入所療養介護病院療養型医師の配置基準")
            Me.column短期入所療養介護病院療養型夜間勤務条件基準 = MyBase.Columns("短期入所療養介護病院療養型夜間勤務条件基準")
            Me.column短期入所療養介護病院療養型送迎体制 = MyBase.Columns("短期入所療養介護病院療養型送迎体制")
            Me.column短期入所療養介護診療所療養型人員配置区分 = MyBase.Columns("短期入所療養介護診療所療養型人員配置区分")
            Me.column短期入所療養介護診療所療養型療養環境基準 = MyBase.Columns("短期入所療養介護診療所療養型療養環境基準")
            Me.column短期入所療養介護診療所療養型送迎体制 = MyBase.Columns("短期入所療養介護診療所療養型送迎体制")
            Me.column短期入所療養介護痴呆疾患型人員配置区分 = MyBase.Columns("短期入所療養介護痴呆疾患型人員配置区分")
            Me.column短期入所療養介護痴呆疾患型送迎体制 = MyBase.Columns("短期入所療養介護痴呆疾患型送迎体制")
            Me.column短期入所療養介護基準適合診療所型送迎体制 = MyBase.Columns("短期入所療養介護基準適合診療所型送迎体制")
            Me.column特定施設入所者生活介護施設等の区分 = MyBase.Columns("特定施設入所者生活介護施設等の区分")
            Me.column特定施設入所者生活介護機能訓練指導体制 = MyBase.Columns("特定施設入所者生活介護機能訓練指導体制")
            Me.column居宅介護支援特別地域加算 = MyBase.Columns("居宅介護支援特別地域加算")
            Me.column介護老人福祉施設施設等の区分 = MyBase.Columns("介護老人福祉施設施設等の区分")
            Me.column介護老人福祉施設施人員配置区分 = MyBase.Columns("介護老人福祉施設施人員配置区分")
            Me.column介護老人福祉施設施機能訓練指導体制 = MyBase.Columns("介護老人福祉施設施機能訓練指導体制")
            Me.column介護老人福祉施設施常勤専従医師配置 = MyBase.Columns("介護老人福祉施設施常勤専従医師配置")
            Me.column介護老人福祉施設施精神科医師定期的療養指導 = MyBase.Columns("介護老人福祉施設施精神科医師定期的療養指導")
            Me.column介護老人福祉施設施夜間勤務条件基準 = MyBase.Columns("介護老人福祉施設施夜間勤務条件基準")
            Me.column介護老人保健施設人員配置区分 = MyBase.Columns("介護老人保健施設人員配置区分")
            Me.column介護老人保健施リハビリの加算状況 = MyBase.Columns("介護老人保健施リハビリの加算状況")
            Me.column介護老人保健施痴呆専門棟 = MyBase.Columns("介護老人保健施痴呆専門棟")
            Me.column介護療養型医療施設施設等の区分 = MyBase.Columns("介護療養型医療施設施設等の区分")
            Me.column介護療養型医療施設療養型人員配置区分 = MyBase.Columns("介護療養型医療施設療養型人員配置区分")
            Me.column介護療養型医療施設療養型療養環境基準 = MyBase.Columns("介護療養型医療施設療養型療養環境基準")
            Me.column介護療養型医療施設療養型医師の配置基準 = MyBase.Columns("介護療養型医療施設療養型医師の配置基準")
            Me.column介護療養型医療施設療養型夜間勤務条件基準 = MyBase.Columns("介護療養型医療施設療養型夜間勤務条件基準")
            Me.column介護療養型医療施設診療所型人員配置区分 = MyBase.Columns("介護療養型医療施設診療所型人員配置区分")
            Me.column介護療養型医療施設診療所型療養環境基準 = MyBase.Columns("介護療養型医療施設診療所型療養環境基準")
            Me.column介護療養型医療施設痴呆疾患型型人員配置区分 = MyBase.Columns("介護療養型医療施設痴呆疾患型型人員配置区分")
            Me.column介護保健施設共通食事提供の状況 = MyBase.Columns("介護保健施設共通食事提供の状況")
            Me.columnメールアドレス = MyBase.Columns("メールアドレス")
            Me.column給料支払日 = MyBase.Columns("給料支払日")
            Me.column報酬支払先名 = MyBase.Columns("報酬支払先名")
            Me.column報酬支払い先住所 = MyBase.Columns("報酬支払い先住所")
        End Sub
        
    End Class
    
End Class
