Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLogin = CType(MyBase.Tables("Login"),LoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin) Is Nothing) Then
                Me.tableLogin.InitVars
            End If
        End If
        Me._tableSheet2__インポート_エラー = CType(MyBase.Tables("Sheet2$_インポート エラー"),_Sheet2__インポート_エラーDataTable)
        If (initTable = true) Then
            If (Not (Me._tableSheet2__インポート_エラー) Is Nothing) Then
                Me._tableSheet2__インポート_エラー.InitVars
            End If
        End If
        Me.tableSwitchboard_Items = CType(MyBase.Tables("Switchboard Items"),Switchboard_ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSwitchboard_Items) Is Nothing) Then
                Me.tableSwitchboard_Items.InitVars
            End If
        End If
        Me.tabletblHolidays = CType(MyBase.Tables("tblHolidays"),tblHolidaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHolidays) Is Nothing) Then
                Me.tabletblHolidays.InitVars
            End If
        End If
        Me.tabletblHolidays1 = CType(MyBase.Tables("tblHolidays1"),tblHolidays1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHolidays1) Is Nothing) Then
                Me.tabletblHolidays1.InitVars
            End If
        End If
        Me.tabletblStaff = CType(MyBase.Tables("tblStaff"),tblStaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblStaff) Is Nothing) Then
                Me.tabletblStaff.InitVars
            End If
        End If
        Me.tabletblWorkOrder = CType(MyBase.Tables("tblWorkOrder"),tblWorkOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWorkOrder) Is Nothing) Then
                Me.tabletblWorkOrder.InitVars
            End If
        End If
        Me.tabletblWorkOrderDetails = CType(MyBase.Tables("tblWorkOrderDetails"),tblWorkOrderDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWorkOrderDetails) Is Nothing) Then
                Me.tabletblWorkOrderDetails.InitVars
            End If
        End If
        Me.tableZIPJIS = CType(MyBase.Tables("ZIPJIS"),ZIPJISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZIPJIS) Is Nothing) Then
                Me.tableZIPJIS.InitVars
            End If
        End If
        Me.tablezstblDeleteOrder = CType(MyBase.Tables("zstblDeleteOrder"),zstblDeleteOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezstblDeleteOrder) Is Nothing) Then
                Me.tablezstblDeleteOrder.InitVars
            End If
        End If
        Me.tablezstblPreloadForms = CType(MyBase.Tables("zstblPreloadForms"),zstblPreloadFormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezstblPreloadForms) Is Nothing) Then
                Me.tablezstblPreloadForms.InitVars
            End If
        End If
        Me.tableサービス実施者 = CType(MyBase.Tables("サービス実施者"),サービス実施者DataTable)
        If (initTable = true) Then
            If (Not (Me.tableサービス実施者) Is Nothing) Then
                Me.tableサービス実施者.InitVars
            End If
        End If
        Me.tableサービス実施者1 = CType(MyBase.Tables("サービス実施者1"),サービス実施者1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableサービス実施者1) Is Nothing) Then
                Me.tableサービス実施者1.InitVars
            End If
        End If
        Me.tableメールアドレス = CType(MyBase.Tables("メールアドレス"),メールアドレスDataTable)
        If (initTable = true) Then
            If (Not (Me.tableメールアドレス) Is Nothing) Then
                Me.tableメールアドレス.InitVars
            End If
        End If
        Me.table過不足金額 = CType(MyBase.Tables("過不足金額"),過不足金額DataTable)
        If (initTable = true) Then
            If (Not (Me.table過不足金額) Is Nothing) Then
                Me.table過不足金額.InitVars
            End If
        End If
        Me.table介護区分 = CType(MyBase.Tables("介護区分"),介護区分DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護区分) Is Nothing) Then
                Me.table介護区分.InitVars
            End If
        End If
        Me.table介護支援事業者 = CType(MyBase.Tables("介護支援事業者"),介護支援事業者DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護支援事業者) Is Nothing) Then
                Me.table介護支援事業者.InitVars
            End If
        End If
        Me.table管理者パスワード = CType(MyBase.Tables("管理者パスワード"),管理者パスワードDataTable)
        If (initTable = true) Then
            If (Not (Me.table管理者パスワード) Is Nothing) Then
                Me.table管理者パスワード.InitVars
            End If
        End If
        Me.table基本データ = CType(MyBase.Tables("基本データ"),基本データDataTable)
        If (initTable = true) Then
            If (Not (Me.table基本データ) Is Nothing) Then
                Me.table基本データ.InitVars
            End If
        End If
        Me.table基本給設定見直し = CType(MyBase.Tables("基本給設定見直し"),基本給設定見直しDataTable)
        If (initTable = true) Then
            If (Not (Me.table基本給設定見直し) Is Nothing) Then
                Me.table基本給設定見直し.InitVars
            End If
        End If
        Me.table給与 = CType(MyBase.Tables("給与"),給与DataTable)
        If (initTable = true) Then
            If (Not (Me.table給与) Is Nothing) Then
                Me.table給与.InitVars
            End If
        End If
        Me.table給与所得の源泉徴収税額日額表 = CType(MyBase.Tables("給与所得の源泉徴収税額日額表"),給与所得の源泉徴収税額日額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table給与所得の源泉徴収税額日額表) Is Nothing) Then
                Me.table給与所得の源泉徴収税額日額表.InitVars
            End If
        End If
        Me._table給与所得の源泉徴収税額表_月額表_ = CType(MyBase.Tables("給与所得の源泉徴収税額表(月額表)"),_給与所得の源泉徴収税額表_月額表_DataTable)
        If (initTable = true) Then
            If (Not (Me._table給与所得の源泉徴収税額表_月額表_) Is Nothing) Then
                Me._table給与所得の源泉徴収税額表_月額表_.InitVars
            End If
        End If
        Me.table給与所得の源泉徴収税額表日額表 = CType(MyBase.Tables("給与所得の源泉徴収税額表日額表"),給与所得の源泉徴収税額表日額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table給与所得の源泉徴収税額表日額表) Is Nothing) Then
                Me.table給与所得の源泉徴収税額表日額表.InitVars
            End If
        End If
        Me.table給与所得控除後の給与等の金額表 = CType(MyBase.Tables("給与所得控除後の給与等の金額表"),給与所得控除後の給与等の金額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table給与所得控除後の給与等の金額表) Is Nothing) Then
                Me.table給与所得控除後の給与等の金額表.InitVars
            End If
        End If
        Me.table給与賞与シミュレーションA = CType(MyBase.Tables("給与賞与シミュレーションA"),給与賞与シミュレーションADataTable)
        If (initTable = true) Then
            If (Not (Me.table給与賞与シミュレーションA) Is Nothing) Then
                Me.table給与賞与シミュレーションA.InitVars
            End If
        End If
        Me.table給与賞与シミュレーションB = CType(MyBase.Tables("給与賞与シミュレーションB"),給与賞与シミュレーションBDataTable)
        If (initTable = true) Then
            If (Not (Me.table給与賞与シミュレーションB) Is Nothing) Then
                Me.table給与賞与シミュレーションB.InitVars
            End If
        End If
        Me.table給与賞与年調関連 = CType(MyBase.Tables("給与賞与年調関連"),給与賞与年調関連DataTable)
        If (initTable = true) Then
            If (Not (Me.table給与賞与年調関連) Is Nothing) Then
                Me.table給与賞与年調関連.InitVars
            End If
        End If
        Me.table居宅介護支援事業者 = CType(MyBase.Tables("居宅介護支援事業者"),居宅介護支援事業者DataTable)
        If (initTable = true) Then
            If (Not (Me.table居宅介護支援事業者) Is Nothing) Then
                Me.table居宅介護支援事業者.InitVars
            End If
        End If
        Me.table健康保険料額表 = CType(MyBase.Tables("健康保険料額表"),健康保険料額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table健康保険料額表) Is Nothing) Then
                Me.table健康保険料額表.InitVars
            End If
        End If
        Me.table源泉徴収税額 = CType(MyBase.Tables("源泉徴収税額"),源泉徴収税額DataTable)
        If (initTable = true) Then
            If (Not (Me.table源泉徴収税額) Is Nothing) Then
                Me.table源泉徴収税額.InitVars
            End If
        End If
        Me.table源泉徴収票 = CType(MyBase.Tables("源泉徴収票"),源泉徴収票DataTable)
        If (initTable = true) Then
            If (Not (Me.table源泉徴収票) Is Nothing) Then
                Me.table源泉徴収票.InitVars
            End If
        End If
        Me.table雇用保険料額表 = CType(MyBase.Tables("雇用保険料額表"),雇用保険料額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table雇用保険料額表) Is Nothing) Then
                Me.table雇用保険料額表.InitVars
            End If
        End If
        Me.table雇用保険料率 = CType(MyBase.Tables("雇用保険料率"),雇用保険料率DataTable)
        If (initTable = true) Then
            If (Not (Me.table雇用保険料率) Is Nothing) Then
                Me.table雇用保険料率.InitVars
            End If
        End If
        Me.table厚生年金保険料額表 = CType(MyBase.Tables("厚生年金保険料額表"),厚生年金保険料額表DataTable)
        If (initTable = true) Then
            If (Not (Me.table厚生年金保険料額表) Is Nothing) Then
                Me.table厚生年金保険料額表.InitVars
            End If
        End If
        Me.table資格 = CType(MyBase.Tables("資格"),資格DataTable)
        If (initTable = true) Then
            If (Not (Me.table資格) Is Nothing) Then
                Me.table資格.InitVars
            End If
        End If
        Me.table事業者登録 = CType(MyBase.Tables("事業者登録"),事業者登録DataTable)
        If (initTable = true) Then
            If (Not (Me.table事業者登録) Is Nothing) Then
                Me.table事業者登録.InitVars
            End If
        End If
        Me.table時間帯開始 = CType(MyBase.Tables("時間帯開始"),時間帯開始DataTable)
        If (initTable = true) Then
            If (Not (Me.table時間帯開始) Is Nothing) Then
                Me.table時間帯開始.InitVars
            End If
        End If
        Me.table時間帯終了 = CType(MyBase.Tables("時間帯終了"),時間帯終了DataTable)
        If (initTable = true) Then
            If (Not (Me.table時間帯終了) Is Nothing) Then
                Me.table時間帯終了.InitVars
            End If
        End If
        Me.table実施年月 = CType(MyBase.Tables("実施年月"),実施年月DataTable)
        If (initTable = true) Then
            If (Not (Me.table実施年月) Is Nothing) Then
                Me.table実施年月.InitVars
            End If
        End If
        Me.table集計表 = CType(MyBase.Tables("集計表"),集計表DataTable)
        If (initTable = true) Then
            If (Not (Me.table集計表) Is Nothing) Then
                Me.table集計表.InitVars
            End If
        End If
        Me.table住宅借入金特別控除 = CType(MyBase.Tables("住宅借入金特別控除"),住宅借入金特別控除DataTable)
        If (initTable = true) Then
            If (Not (Me.table住宅借入金特別控除) Is Nothing) Then
                Me.table住宅借入金特別控除.InitVars
            End If
        End If
        Me.table初任給基準表1 = CType(MyBase.Tables("初任給基準表1"),初任給基準表1DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表1) Is Nothing) Then
                Me.table初任給基準表1.InitVars
            End If
        End If
        Me.table初任給基準表2 = CType(MyBase.Tables("初任給基準表2"),初任給基準表2DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表2) Is Nothing) Then
                Me.table初任給基準表2.InitVars
            End If
        End If
        Me.table初任給基準表3 = CType(MyBase.Tables("初任給基準表3"),初任給基準表3DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表3) Is Nothing) Then
                Me.table初任給基準表3.InitVars
            End If
        End If
        Me.table初任給基準表4 = CType(MyBase.Tables("初任給基準表4"),初任給基準表4DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表4) Is Nothing) Then
                Me.table初任給基準表4.InitVars
            End If
        End If
        Me.table初任給基準表5 = CType(MyBase.Tables("初任給基準表5"),初任給基準表5DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表5) Is Nothing) Then
                Me.table初任給基準表5.InitVars
            End If
        End If
        Me.table初任給基準表6 = CType(MyBase.Tables("初任給基準表6"),初任給基準表6DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表6) Is Nothing) Then
                Me.table初任給基準表6.InitVars
            End If
        End If
        Me.table初任給基準表7 = CType(MyBase.Tables("初任給基準表7"),初任給基準表7DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表7) Is Nothing) Then
                Me.table初任給基準表7.InitVars
            End If
        End If
        Me.table初任給基準表8 = CType(MyBase.Tables("初任給基準表8"),初任給基準表8DataTable)
        If (initTable = true) Then
            If (Not (Me.table初任給基準表8) Is Nothing) Then
                Me.table初任給基準表8.InitVars
            End If
        End If
        Me.table昭和年号 = CType(MyBase.Tables("昭和年号"),昭和年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table昭和年号) Is Nothing) Then
                Me.table昭和年号.InitVars
            End If
        End If
        Me.table賞与 = CType(MyBase.Tables("賞与"),賞与DataTable)
        If (initTable = true) Then
            If (Not (Me.table賞与) Is Nothing) Then
                Me.table賞与.InitVars
            End If
        End If
        Me.table賞与に対する源泉徴収税額の算出率の表 = CType(MyBase.Tables("賞与に対する源泉徴収税額の算出率の表"),賞与に対する源泉徴収税額の算出率の表DataTable)
        If (initTable = true) Then
            If (Not (Me.table賞与に対する源泉徴収税額の算出率の表) Is Nothing) Then
                Me.table賞与に対する源泉徴収税額の算出率の表.InitVars
            End If
        End If
        Me.table賞与支給年月 = CType(MyBase.Tables("賞与支給年月"),賞与支給年月DataTable)
        If (initTable = true) Then
            If (Not (Me.table賞与支給年月) Is Nothing) Then
                Me.table賞与支給年月.InitVars
            End If
        End If
        Me.table職種別職務グレード表 = CType(MyBase.Tables("職種別職務グレード表"),職種別職務グレード表DataTable)
        If (initTable = true) Then
            If (Not (Me.table職種別職務グレード表) Is Nothing) Then
                Me.table職種別職務グレード表.InitVars
            End If
        End If
        Me.table大正年号 = CType(MyBase.Tables("大正年号"),大正年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table大正年号) Is Nothing) Then
                Me.table大正年号.InitVars
            End If
        End If
        Me.table貼り付けエラー = CType(MyBase.Tables("貼り付けエラー"),貼り付けエラーDataTable)
        If (initTable = true) Then
            If (Not (Me.table貼り付けエラー) Is Nothing) Then
                Me.table貼り付けエラー.InitVars
            End If
        End If
        Me.table都道府県別健康保険料率 = CType(MyBase.Tables("都道府県別健康保険料率"),都道府県別健康保険料率DataTable)
        If (initTable = true) Then
            If (Not (Me.table都道府県別健康保険料率) Is Nothing) Then
                Me.table都道府県別健康保険料率.InitVars
            End If
        End If
        Me.table年末調整のための所得税額 = CType(MyBase.Tables("年末調整のための所得税額"),年末調整のための所得税額DataTable)
        If (initTable = true) Then
            If (Not (Me.table年末調整のための所得税額) Is Nothing) Then
                Me.table年末調整のための所得税額.InitVars
            End If
        End If
        Me.table年齢給 = CType(MyBase.Tables("年齢給"),年齢給DataTable)
        If (initTable = true) Then
            If (Not (Me.table年齢給) Is Nothing) Then
                Me.table年齢給.InitVars
            End If
        End If
        Me.table能力給 = CType(MyBase.Tables("能力給"),能力給DataTable)
        If (initTable = true) Then
            If (Not (Me.table能力給) Is Nothing) Then
                Me.table能力給.InitVars
            End If
        End If
        Me.table配偶者特別控除額 = CType(MyBase.Tables("配偶者特別控除額"),配偶者特別控除額DataTable)
        If (initTable = true) Then
            If (Not (Me.table配偶者特別控除額) Is Nothing) Then
                Me.table配偶者特別控除額.InitVars
            End If
        End If
        Me.table配偶者特別控除申告書 = CType(MyBase.Tables("配偶者特別控除申告書"),配偶者特別控除申告書DataTable)
        If (initTable = true) Then
            If (Not (Me.table配偶者特別控除申告書) Is Nothing) Then
                Me.table配偶者特別控除申告書.InitVars
            End If
        End If
        Me.table非課税給与 = CType(MyBase.Tables("非課税給与"),非課税給与DataTable)
        If (initTable = true) Then
            If (Not (Me.table非課税給与) Is Nothing) Then
                Me.table非課税給与.InitVars
            End If
        End If
        Me.table標準在級年数表 = CType(MyBase.Tables("標準在級年数表"),標準在級年数表DataTable)
        If (initTable = true) Then
            If (Not (Me.table標準在級年数表) Is Nothing) Then
                Me.table標準在級年数表.InitVars
            End If
        End If
        Me.table扶養控除 = CType(MyBase.Tables("扶養控除"),扶養控除DataTable)
        If (initTable = true) Then
            If (Not (Me.table扶養控除) Is Nothing) Then
                Me.table扶養控除.InitVars
            End If
        End If
        Me.table扶養控除サブ = CType(MyBase.Tables("扶養控除サブ"),扶養控除サブDataTable)
        If (initTable = true) Then
            If (Not (Me.table扶養控除サブ) Is Nothing) Then
                Me.table扶養控除サブ.InitVars
            End If
        End If
        Me.table編集対象 = CType(MyBase.Tables("編集対象"),編集対象DataTable)
        If (initTable = true) Then
            If (Not (Me.table編集対象) Is Nothing) Then
                Me.table編集対象.InitVars
            End If
        End If
        Me.table保険料控除申告書 = CType(MyBase.Tables("保険料控除申告書"),保険料控除申告書DataTable)
        If (initTable = true) Then
            If (Not (Me.table保険料控除申告書) Is Nothing) Then
                Me.table保険料控除申告書.InitVars
            End If
        End If
        Me.table明治年号 = CType(MyBase.Tables("明治年号"),明治年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table明治年号) Is Nothing) Then
                Me.table明治年号.InitVars
            End If
        End If
        Me.table郵便番号 = CType(MyBase.Tables("郵便番号"),郵便番号DataTable)
        If (initTable = true) Then
            If (Not (Me.table郵便番号) Is Nothing) Then
                Me.table郵便番号.InitVars
            End If
        End If
        Me.table利用日 = CType(MyBase.Tables("利用日"),利用日DataTable)
        If (initTable = true) Then
            If (Not (Me.table利用日) Is Nothing) Then
                Me.table利用日.InitVars
            End If
        End If
        Me.tableQ_サービス実施者 = CType(MyBase.Tables("Q_サービス実施者"),Q_サービス実施者DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_サービス実施者) Is Nothing) Then
                Me.tableQ_サービス実施者.InitVars
            End If
        End If
        Me.tableQ_基本データ = CType(MyBase.Tables("Q_基本データ"),Q_基本データDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_基本データ) Is Nothing) Then
                Me.tableQ_基本データ.InitVars
            End If
        End If
        Me.tableQ_基本給設定見直し = CType(MyBase.Tables("Q_基本給設定見直し"),Q_基本給設定見直しDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_基本給設定見直し) Is Nothing) Then
                Me.tableQ_基本給設定見直し.InitVars
            End If
        End If
        Me.tableQ_給与1 = CType(MyBase.Tables("Q_給与1"),Q_給与1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_給与1) Is Nothing) Then
                Me.tableQ_給与1.InitVars
            End If
        End If
        Me.tableQ_給与11 = CType(MyBase.Tables("Q_給与11"),Q_給与11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_給与11) Is Nothing) Then
                Me.tableQ_給与11.InitVars
            End If
        End If
        Me.tableQ_賞与 = CType(MyBase.Tables("Q_賞与"),Q_賞与DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_賞与) Is Nothing) Then
                Me.tableQ_賞与.InitVars
            End If
        End If
        Me.tableQ_賞与下期 = CType(MyBase.Tables("Q_賞与下期"),Q_賞与下期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_賞与下期) Is Nothing) Then
                Me.tableQ_賞与下期.InitVars
            End If
        End If
        Me.tableQ_賞与上期 = CType(MyBase.Tables("Q_賞与上期"),Q_賞与上期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_賞与上期) Is Nothing) Then
                Me.tableQ_賞与上期.InitVars
            End If
        End If
        Me.tableQ_配偶者特別控除申告書 = CType(MyBase.Tables("Q_配偶者特別控除申告書"),Q_配偶者特別控除申告書DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_配偶者特別控除申告書) Is Nothing) Then
                Me.tableQ_配偶者特別控除申告書.InitVars
            End If
        End If
        Me.tableQ_保険料控除申告書 = CType(MyBase.Tables("Q_保険料控除申告書"),Q_保険料控除申告書DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_保険料控除申告書) Is Nothing) Then
                Me.tableQ_保険料控除申告書.InitVars
            End If
        End If
        Me.tableqryWorkOrder = CType(MyBase.Tables("qryWorkOrder"),qryWorkOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryWorkOrder) Is Nothing) Then
                Me.tableqryWorkOrder.InitVars
            End If
        End If
        Me.tableクエリ給与 = CType(MyBase.Tables("クエリ給与"),クエリ給与DataTable)
        If (initTable = true) Then
            If (Not (Me.tableクエリ給与) Is Nothing) Then
                Me.tableクエリ給与.InitVars
            End If
        End If
        Me._relation_369AEA5D_B3E7_4175_8F42_5342C7568804_ = Me.Relations("{369AEA5D-B3E7-4175-8F42-5342C7568804}")
        Me.relationサービス実施者tblWorkOrderDetails = Me.Relations("サービス実施者tblWorkOrderDetails")
    End Sub
    
End Class
