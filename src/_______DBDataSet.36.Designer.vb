Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 事業者登録DataTable
        Inherits Global.System.Data.TypedTableBase(Of 事業者登録Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.column居宅サービス事業者 = New Global.System.Data.DataColumn("居宅サービス事業者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅サービス事業者)
            Me.column居宅サービス事業所番号 = New Global.System.Data.DataColumn("居宅サービス事業所番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅サービス事業所番号)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column所在地 = New Global.System.Data.DataColumn("所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所在地)
            Me.column連絡先 = New Global.System.Data.DataColumn("連絡先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡先)
            Me.column級地区分 = New Global.System.Data.DataColumn("級地区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column級地区分)
            Me.columnサービス識別 = New Global.System.Data.DataColumn("サービス識別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサービス識別)
            Me.column訪問介護割引率 = New Global.System.Data.DataColumn("訪問介護割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問介護割引率)
            Me.column訪問入浴割引率 = New Global.System.Data.DataColumn("訪問入浴割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問入浴割引率)
            Me.column通所介護割引率 = New Global.System.Data.DataColumn("通所介護割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護割引率)
            Me.column短期入所生活割引率 = New Global.System.Data.DataColumn("短期入所生活割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活割引率)
            Me.column痴呆対応型割引率 = New Global.System.Data.DataColumn("痴呆対応型割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column痴呆対応型割引率)
            Me.column特定施設割引率 = New Global.System.Data.DataColumn("特定施設割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特定施設割引率)
            Me.column介護老人福祉施設割引率 = New Global.System.Data.DataColumn("介護老人福祉施設割引率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設割引率)
            Me.column基準該当事業所の介護報酬 = New Global.System.Data.DataColumn("基準該当事業所の介護報酬", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基準該当事業所の介護報酬)
            Me.column居宅療養管理指導単価 = New Global.System.Data.DataColumn("居宅療養管理指導単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅療養管理指導単価)
            Me.column福祉用具貸与単価 = New Global.System.Data.DataColumn("福祉用具貸与単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福祉用具貸与単価)
            Me.column居宅介護支援単価 = New Global.System.Data.DataColumn("居宅介護支援単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅介護支援単価)
            Me.column訪問看護単価 = New Global.System.Data.DataColumn("訪問看護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護単価)
            Me.column訪問リハビリ単価 = New Global.System.Data.DataColumn("訪問リハビリ単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問リハビリ単価)
            Me.column通所リハビリ単価 = New Global.System.Data.DataColumn("通所リハビリ単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハビリ単価)
            Me.column短期入所生活介護単価 = New Global.System.Data.DataColumn("短期入所生活介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護単価)
            Me.column短期入所療養単価 = New Global.System.Data.DataColumn("短期入所療養単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養単価)
            Me.column介護福祉施設単価 = New Global.System.Data.DataColumn("介護福祉施設単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護福祉施設単価)
            Me.column介護保険施設単価 = New Global.System.Data.DataColumn("介護保険施設単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険施設単価)
            Me.column介護療養施設単価 = New Global.System.Data.DataColumn("介護療養施設単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養施設単価)
            Me.column訪問介護単価 = New Global.System.Data.DataColumn("訪問介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問介護単価)
            Me.column訪問入浴介護単価 = New Global.System.Data.DataColumn("訪問入浴介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問入浴介護単価)
            Me.column通所介護単価 = New Global.System.Data.DataColumn("通所介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護単価)
            Me.column痴呆対応型共同生活介護単価 = New Global.System.Data.DataColumn("痴呆対応型共同生活介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column痴呆対応型共同生活介護単価)
            Me.column特定施設入所者生活介護単価 = New Global.System.Data.DataColumn("特定施設入所者生活介護単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特定施設入所者生活介護単価)
            Me.column表示 = New Global.System.Data.DataColumn("表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示)
            Me.column訪問介護 = New Global.System.Data.DataColumn("訪問介護", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問介護)
            Me.column訪問入浴介護 = New Global.System.Data.DataColumn("訪問入浴介護", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問入浴介護)
            Me.column訪問看護 = New Global.System.Data.DataColumn("訪問看護", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護)
            Me.column通所介護 = New Global.System.Data.DataColumn("通所介護", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護)
            Me.column通所リハ = New Global.System.Data.DataColumn("通所リハ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ)
            Me.column福祉用具貸与 = New Global.System.Data.DataColumn("福祉用具貸与", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福祉用具貸与)
            Me.column短期入所生活 = New Global.System.Data.DataColumn("短期入所生活", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活)
            Me.column短期入所療養介護 = New Global.System.Data.DataColumn("短期入所療養介護", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護)
            Me.column短期入所療養介護老健 = New Global.System.Data.DataColumn("短期入所療養介護老健", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健)
            Me.column特定施設 = New Global.System.Data.DataColumn("特定施設", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特定施設)
            Me.column居宅介護支援 = New Global.System.Data.DataColumn("居宅介護支援", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅介護支援)
            Me.column介護老人福祉施設 = New Global.System.Data.DataColumn("介護老人福祉施設", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設)
            Me.column介護老人保健施設 = New Global.System.Data.DataColumn("介護老人保健施設", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人保健施設)
            Me.column介護療養型医療施設 = New Global.System.Data.DataColumn("介護療養型医療施設", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設)
            Me.column介護保険施設共通 = New Global.System.Data.DataColumn("介護保険施設共通", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険施設共通)
            Me.column実施年月 = New Global.System.Data.DataColumn("実施年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実施年月)
            Me.column訪問介護特別地域加算 = New Global.System.Data.DataColumn("訪問介護特別地域加算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問介護特別地域加算)
            Me.column訪問入浴介護特別地域加算 = New Global.System.Data.DataColumn("訪問入浴介護特別地域加算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問入浴介護特別地域加算)
            Me.column訪問看護施設等の区分 = New Global.System.Data.DataColumn("訪問看護施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護施設等の区分)
            Me.column訪問看護特別地域加算 = New Global.System.Data.DataColumn("訪問看護特別地域加算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護特別地域加算)
            Me.column訪問看護緊急時訪問看護加算 = New Global.System.Data.DataColumn("訪問看護緊急時訪問看護加算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護緊急時訪問看護加算)
            Me.column訪問看護特別管理体制 = New Global.System.Data.DataColumn("訪問看護特別管理体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問看護特別管理体制)
            Me.column通所介護施設等の区分 = New Global.System.Data.DataColumn("通所介護施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護施設等の区分)
            Me.column通所介護機能訓練指導体制 = New Global.System.Data.DataColumn("通所介護機能訓練指導体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護機能訓練指導体制)
            Me.column通所介護食事提供体制 = New Global.System.Data.DataColumn("通所介護食事提供体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護食事提供体制)
            Me.column通所介護入浴介助体制 = New Global.System.Data.DataColumn("通所介護入浴介助体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護入浴介助体制)
            Me.column通所介護特別入浴介助体制 = New Global.System.Data.DataColumn("通所介護特別入浴介助体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護特別入浴介助体制)
            Me.column通所介護送迎体制 = New Global.System.Data.DataColumn("通所介護送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所介護送迎体制)
            Me.column通所リハ施設等の区分 = New Global.System.Data.DataColumn("通所リハ施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ施設等の区分)
            Me.column通所リハ食事提供体制 = New Global.System.Data.DataColumn("通所リハ食事提供体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ食事提供体制)
            Me.column通所リハ入浴介助体制 = New Global.System.Data.DataColumn("通所リハ入浴介助体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ入浴介助体制)
            Me.column通所リハ特別入浴介助体制 = New Global.System.Data.DataColumn("通所リハ特別入浴介助体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ特別入浴介助体制)
            Me.column通所リハ送迎体制 = New Global.System.Data.DataColumn("通所リハ送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通所リハ送迎体制)
            Me.column福祉用具貸与特別地域加算 = New Global.System.Data.DataColumn("福祉用具貸与特別地域加算", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福祉用具貸与特別地域加算)
            Me.column短期入所生活介護施設等の区分 = New Global.System.Data.DataColumn("短期入所生活介護施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護施設等の区分)
            Me.column短期入所生活介護人員配置区分 = New Global.System.Data.DataColumn("短期入所生活介護人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護人員配置区分)
            Me.column短期入所生活介護機能訓練指導体制 = New Global.System.Data.DataColumn("短期入所生活介護機能訓練指導体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護機能訓練指導体制)
            Me.column短期入所生活介護夜間勤務条件基準 = New Global.System.Data.DataColumn("短期入所生活介護夜間勤務条件基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護夜間勤務条件基準)
            Me.column短期入所生活介護送迎体制 = New Global.System.Data.DataColumn("短期入所生活介護送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所生活介護送迎体制)
            Me.column短期入所療養介護老健施設等の区分 = New Global.System.Data.DataColumn("短期入所療養介護老健施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健施設等の区分)
            Me.column短期入所療養介護老健人員配置区分 = New Global.System.Data.DataColumn("短期入所療養介護老健人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健人員配置区分)
            Me.column短期入所療養介護老健リハビリ加算状況体制 = New Global.System.Data.DataColumn("短期入所療養介護老健リハビリ加算状況体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健リハビリ加算状況体制)
            Me.column短期入所療養介護老健痴呆専門棟 = New Global.System.Data.DataColumn("短期入所療養介護老健痴呆専門棟", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健痴呆専門棟)
            Me.column短期入所療養介護老健送迎体制 = New Global.System.Data.DataColumn("短期入所療養介護老健送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護老健送迎体制)
            Me.column短期入所療養介護施設等の区分 = New Global.System.Data.DataColumn("短期入所療養介護施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護施設等の区分)
            Me.column短期入所療養介護病院療養型人員配置区分 = New Global.System.Data.DataColumn("短期入所療養介護病院療養型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護病院療養型人員配置区分)
            Me.column短期入所療養介護病院療養型療養環境基準 = New Global.System.Data.DataColumn("短期入所療養介護病院療養型療養環境基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護病院療養型療養環境基準)
            Me.column短期入所療養介護病院療養型医師の配置基準 = New Global.System.Data.DataColumn("短期入所療養介護病院療養型医師の配置基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護病院療養型医師の配置基準)
            Me.column短期入所療養介護病院療養型夜間勤務条件基準 = New Global.System.Data.DataColumn("短期入所療養介護病院療養型夜間勤務条件基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護病院療養型夜間勤務条件基準)
            Me.column短期入所療養介護病院療養型送迎体制 = New Global.System.Data.DataColumn("短期入所療養介護病院療養型送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護病院療養型送迎体制)
            Me.column短期入所療養介護診療所療養型人員配置区分 = New Global.System.Data.DataColumn("短期入所療養介護診療所療養型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護診療所療養型人員配置区分)
            Me.column短期入所療養介護診療所療養型療養環境基準 = New Global.System.Data.DataColumn("短期入所療養介護診療所療養型療養環境基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護診療所療養型療養環境基準)
            Me.column短期入所療養介護診療所療養型送迎体制 = New Global.System.Data.DataColumn("短期入所療養介護診療所療養型送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護診療所療養型送迎体制)
            Me.column短期入所療養介護痴呆疾患型人員配置区分 = New Global.System.Data.DataColumn("短期入所療養介護痴呆疾患型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護痴呆疾患型人員配置区分)
            Me.column短期入所療養介護痴呆疾患型送迎体制 = New Global.System.Data.DataColumn("短期入所療養介護痴呆疾患型送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護痴呆疾患型送迎体制)
            Me.column短期入所療養介護基準適合診療所型送迎体制 = New Global.System.Data.DataColumn("短期入所療養介護基準適合診療所型送迎体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期入所療養介護基準適合診療所型送迎体制)
            Me.column特定施設入所者生活介護施設等の区分 = New Global.System.Data.DataColumn("特定施設入所者生活介護施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特定施設入所者生活介護施設等の区分)
            Me.column特定施設入所者生活介護機能訓練指導体制 = New Global.System.Data.DataColumn("特定施設入所者生活介護機能訓練指導体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特定施設入所者生活介護機能訓練指導体制)
            Me.column居宅介護支援特別地域加算 = New Global.System.Data.DataColumn("居宅介護支援特別地域加算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column居宅介護支援特別地域加算)
            Me.column介護老人福祉施設施設等の区分 = New Global.System.Data.DataColumn("介護老人福祉施設施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施設等の区分)
            Me.column介護老人福祉施設施人員配置区分 = New Global.System.Data.DataColumn("介護老人福祉施設施人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施人員配置区分)
            Me.column介護老人福祉施設施機能訓練指導体制 = New Global.System.Data.DataColumn("介護老人福祉施設施機能訓練指導体制", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施機能訓練指導体制)
            Me.column介護老人福祉施設施常勤専従医師配置 = New Global.System.Data.DataColumn("介護老人福祉施設施常勤専従医師配置", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施常勤専従医師配置)
            Me.column介護老人福祉施設施精神科医師定期的療養指導 = New Global.System.Data.DataColumn("介護老人福祉施設施精神科医師定期的療養指導", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施精神科医師定期的療養指導)
            Me.column介護老人福祉施設施夜間勤務条件基準 = New Global.System.Data.DataColumn("介護老人福祉施設施夜間勤務条件基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人福祉施設施夜間勤務条件基準)
            Me.column介護老人保健施設人員配置区分 = New Global.System.Data.DataColumn("介護老人保健施設人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人保健施設人員配置区分)
            Me.column介護老人保健施リハビリの加算状況 = New Global.System.Data.DataColumn("介護老人保健施リハビリの加算状況", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人保健施リハビリの加算状況)
            Me.column介護老人保健施痴呆専門棟 = New Global.System.Data.DataColumn("介護老人保健施痴呆専門棟", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護老人保健施痴呆専門棟)
            Me.column介護療養型医療施設施設等の区分 = New Global.System.Data.DataColumn("介護療養型医療施設施設等の区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設施設等の区分)
            Me.column介護療養型医療施設療養型人員配置区分 = New Global.System.Data.DataColumn("介護療養型医療施設療養型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設療養型人員配置区分)
            Me.column介護療養型医療施設療養型療養環境基準 = New Global.System.Data.DataColumn("介護療養型医療施設療養型療養環境基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設療養型療養環境基準)
            Me.column介護療養型医療施設療養型医師の配置基準 = New Global.System.Data.DataColumn("介護療養型医療施設療養型医師の配置基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設療養型医師の配置基準)
            Me.column介護療養型医療施設療養型夜間勤務条件基準 = New Global.System.Data.DataColumn("介護療養型医療施設療養型夜間勤務条件基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設療養型夜間勤務条件基準)
            Me.column介護療養型医療施設診療所型人員配置区分 = New Global.System.Data.DataColumn("介護療養型医療施設診療所型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設診療所型人員配置区分)
            Me.column介護療養型医療施設診療所型療養環境基準 = New Global.System.Data.DataColumn("介護療養型医療施設診療所型療養環境基準", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設診療所型療養環境基準)
            Me.column介護療養型医療施設痴呆疾患型型人員配置区分 = New Global.System.Data.DataColumn("介護療養型医療施設痴呆疾患型型人員配置区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護療養型医療施設痴呆疾患型型人員配置区分)
            Me.column介護保健施設共通食事提供の状況 = New Global.System.Data.DataColumn("介護保健施設共通食事提供の状況", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保健施設共通食事提供の状況)
            Me.columnメールアドレス = New Global.System.Data.DataColumn("メールアドレス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメールアドレス)
            Me.column給料支払日 = New Global.System.Data.DataColumn("給料支払日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給料支払日)
            Me.column報酬支払先名 = New Global.System.Data.DataColumn("報酬支払先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報酬支払先名)
            Me.column報酬支払い先住所 = New Global.System.Data.DataColumn("報酬支払い先住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報酬支払い先住所)
            Me.column整理番号.AutoIncrement = true
            Me.column整理番号.AutoIncrementSeed = -1
            Me.column整理番号.AutoIncrementStep = -1
            Me.column居宅サービス事業者.MaxLength = 50
            Me.column居宅サービス事業所番号.MaxLength = 50
            Me.column郵便番号.MaxLength = 50
            Me.column所在地.MaxLength = 50
            Me.column連絡先.MaxLength = 50
            Me.column級地区分.MaxLength = 50
            Me.columnサービス識別.MaxLength = 50
            Me.column基準該当事業所の介護報酬.MaxLength = 50
            Me.column実施年月.MaxLength = 50
            Me.columnメールアドレス.MaxLength = 50
            Me.column給料支払日.MaxLength = 50
            Me.column報酬支払先名.MaxLength = 50
            Me.column報酬支払い先住所.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New事業者登録Row() As 事業者登録Row
            Return CType(Me.NewRow,事業者登録Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 事業者登録Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(事業者登録Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.事業者登録RowChangedEvent) Is Nothing) Then
                RaiseEvent 事業者登録RowChanged(Me, New 事業者登録RowChangeEvent(CType(e.Row,事業者登録Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.事業者登録RowChangingEvent) Is Nothing) Then
                RaiseEvent 事業者登録RowChanging(Me, New 事業者登録RowChangeEvent(CType(e.Row,事業者登録Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.事業者登録RowDeletedEvent) Is Nothing) Then
                RaiseEvent 事業者登録RowDeleted(Me, New 事業者登録RowChangeEvent(CType(e.Row,事業者登録Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.事業者登録RowDeletingEvent) Is Nothing) Then
                RaiseEvent 事業者登録RowDeleting(Me, New 事業者登録RowChangeEvent(CType(e.Row,事業者登録Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove事業者登録Row(ByVal row As 事業者登録Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
