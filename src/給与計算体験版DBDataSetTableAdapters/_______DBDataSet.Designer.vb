Namespace 給与計算体験版DBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 基本データTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "基本データ"
            tableMapping.ColumnMappings.Add("WoID", "WoID")
            tableMapping.ColumnMappings.Add("労働契約締結", "労働契約締結")
            tableMapping.ColumnMappings.Add("社会保険資格取得", "社会保険資格取得")
            tableMapping.ColumnMappings.Add("雇用保険資格取得", "雇用保険資格取得")
            tableMapping.ColumnMappings.Add("給与所得者の扶養控除等（異動）申告書提出", "給与所得者の扶養控除等（異動）申告書提出")
            tableMapping.ColumnMappings.Add("給与所得者の源泉徴収票提出", "給与所得者の源泉徴収票提出")
            tableMapping.ColumnMappings.Add("転勤等による特別徴収届出書提出", "転勤等による特別徴収届出書提出")
            tableMapping.ColumnMappings.Add("社会保険資格喪失手続き", "社会保険資格喪失手続き")
            tableMapping.ColumnMappings.Add("雇用保険資格喪失手続き", "雇用保険資格喪失手続き")
            tableMapping.ColumnMappings.Add("給与所得の源泉徴収表交付", "給与所得の源泉徴収表交付")
            tableMapping.ColumnMappings.Add("退職所得の源泉徴収票交付", "退職所得の源泉徴収票交付")
            tableMapping.ColumnMappings.Add("基本給", "基本給")
            tableMapping.ColumnMappings.Add("日給", "日給")
            tableMapping.ColumnMappings.Add("時給", "時給")
            tableMapping.ColumnMappings.Add("残業単価", "残業単価")
            tableMapping.ColumnMappings.Add("深夜残業単価", "深夜残業単価")
            tableMapping.ColumnMappings.Add("休日残業単価", "休日残業単価")
            tableMapping.ColumnMappings.Add("家族手当", "家族手当")
            tableMapping.ColumnMappings.Add("業務手当", "業務手当")
            tableMapping.ColumnMappings.Add("役職手当", "役職手当")
            tableMapping.ColumnMappings.Add("皆勤手当", "皆勤手当")
            tableMapping.ColumnMappings.Add("課税分交通費", "課税分交通費")
            tableMapping.ColumnMappings.Add("非課税分交通費", "非課税分交通費")
            tableMapping.ColumnMappings.Add("健康保険標準報酬月額", "健康保険標準報酬月額")
            tableMapping.ColumnMappings.Add("健康保険標準報酬日額", "健康保険標準報酬日額")
            tableMapping.ColumnMappings.Add("健康保険・厚生年金の加入", "健康保険・厚生年金の加入")
            tableMapping.ColumnMappings.Add("介護保険40歳以上65歳未満に該当", "介護保険40歳以上65歳未満に該当")
            tableMapping.ColumnMappings.Add("厚生年金保険標準報酬月額", "厚生年金保険標準報酬月額")
            tableMapping.ColumnMappings.Add("厚生年金保険標準報酬日額", "厚生年金保険標準報酬日額")
            tableMapping.ColumnMappings.Add("雇用保険の加入", "雇用保険の加入")
            tableMapping.ColumnMappings.Add("扶養家族数", "扶養家族数")
            tableMapping.ColumnMappings.Add("配偶者有", "配偶者有")
            tableMapping.ColumnMappings.Add("配偶者無", "配偶者無")
            tableMapping.ColumnMappings.Add("住民税第1回目", "住民税第1回目")
            tableMapping.ColumnMappings.Add("住民税第2回目以降", "住民税第2回目以降")
            tableMapping.ColumnMappings.Add("積立金", "積立金")
            tableMapping.ColumnMappings.Add("メモ1", "メモ1")
            tableMapping.ColumnMappings.Add("メモ2", "メモ2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `基本データ` (`WoID`, `労働契約締結`, `社会保険資格取得`, `雇用保険資格取得`, `給与所"& _ 
                "得者の扶養控除等（異動）申告書提出`, `給与所得者の源泉徴収票提出`, `転勤等による特別徴収届出書提出"& _ 
                "`, `社会保険資格喪失手続き`, `雇用保険資格喪失手続き`, `給与所得の源泉徴収表交付`, `退職所得の源泉徴収票"& _ 
                "交付`, `基本給`, `日給`, `時給`, `残業単価`, `深夜残業単価`, `休日残業単価`, `家族手当`, `業務手"& _ 
                "当`, `役職手当`, `皆勤手当`, `課税分交通費`, `非課税分交通費`, `健康保険標準報酬月額`, `健康保険標準報酬"& _ 
                "日額`, `健康保険・厚生年金の加入`, `介護保険40歳以上65歳未満に該当`, `厚生年金保険標準報酬月額`, `厚生年金保"& _ 
                "険標準報酬日額`, `雇用保険の加入`, `扶養家族数`, `配偶者有`, `配偶者無`, `住民税第1回目`, `住民税第2回目"& _ 
                "以降`, `積立金`, `メモ1`, `メモ2`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WoID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WoID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("労働契約締結", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "労働契約締結", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("社会保険資格取得", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "社会保険資格取得", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("雇用保険資格取得", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "雇用保険資格取得", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("給与所得者の扶養控除等（異動）申告書提出", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "給与所得者の扶養控除等（異動）申告書提出", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("給与所得者の源泉徴収票提出", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "給与所得者の源泉徴収票提出", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("転勤等による特別徴収届出書提出", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "転勤等による特別徴収届出書提出", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("社会保険資格喪失手続き", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "社会保険資格喪失手続き", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("雇用保険資格喪失手続き", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "雇用保険資格喪失手続き", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("給与所得の源泉徴収表交付", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "給与所得の源泉徴収表交付", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("退職所得の源泉徴収票交付", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "退職所得の源泉徴収票交付", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("基本給", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "基本給", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("日給", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日給", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("時給", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "時給", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("残業単価", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "残業単価", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("深夜残業単価", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "深夜残業単価", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("休日残業単価", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "休日残業単価", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("家族手当", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "家族手当", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("業務手当", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "業務手当", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("役職手当", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "役職手当", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("皆勤手当", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "皆勤手当", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("課税分交通費", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "課税分交通費", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("非課税分交通費", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "非課税分交通費", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("健康保険標準報酬月額", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "健康保険標準報酬月額", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("健康保険標準報酬日額", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "健康保険標準報酬日額", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("健康保険・厚生年金の加入", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "健康保険・厚生年金の加入", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("介護保険40歳以上65歳未満に該当", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "介護保険40歳以上65歳未満に該当", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("厚生年金保険標準報酬月額", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "厚生年金保険標準報酬月額", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("厚生年金保険標準報酬日額", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "厚生年金保険標準報酬日額", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("雇用保険の加入", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "雇用保険の加入", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("扶養家族数", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "扶養家族数", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("配偶者有", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "配偶者有", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("配偶者無", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "配偶者無", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("住民税第1回目", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "住民税第1回目", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("住民税第2回目以降", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "住民税第2回目以降", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("積立金", Global.System.Data.OleDb.OleDbType.[Currency], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "積立金", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メモ1", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メモ1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メモ2", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メモ2", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.給与計算体験版DBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT WoID, 労働契約締結, 社会保険資格取得, 雇用保険資格取得, [給与所得者の扶養控除等（異動）"& _ 
                "申告書提出], 給与所得者の源泉徴収票提出, 転勤等による特別徴収届出書提出, 社会保険資格喪失手続き, 雇用保"& _ 
                "険資格喪失手続き, 給与所得の源泉徴収表交付, 退職所得の源泉徴収票交付, 基本給, 日給, 時給, 残業単価, 深"& _ 
                "夜残業単価, 休日残業単価, 家族手当, 業務手当, 役職手当, 皆勤手当, 課税分交通費, 非課税分交通費, 健康保険"& _ 
                "標準報酬月額, 健康保険標準報酬日額, [健康保険・厚生年金の加入], 介護保険40歳以上65歳未満に該当, 厚生年金"& _ 
                "保険標準報酬月額, 厚生年金保険標準報酬日額, 雇用保険の加入, 扶養家族数, 配偶者有, 配"& _ 
                "偶者無, 住民税第1回目, 住民税第2回目以降, 積立金, メモ1, メモ2 FROM 基本データ"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        '''<summary>
        '''Fill a 給与計算体験版DBDataSet.基本データDataTable.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 給与計算体験版DBDataSet.基本データDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        '''<summary>
        '''GetData() を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 給与計算体験版DBDataSet.基本データDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As 給与計算体験版DBDataSet.基本データDataTable = New 給与計算体験版DBDataSet.基本データDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        '''<summary>
        '''Update(給与計算体験版DBDataSet.基本データDataTable) を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As 給与計算体験版DBDataSet.基本データDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        '''<summary>
        '''Update(給与計算体験版DBDataSet) を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As 給与計算体験版DBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "基本データ")
        End Function
        
        '''<summary>
        '''Update(System.Data.DataRow) を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        '''<summary>
        '''Update(System.Data.DataRow[]) を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        '''<summary>
        '''Insert(Nullable`1, Boolean, Boolean, Boolean, Boolean, Boolean, Boolean, Boolean, Boolean, Boolean, Boolean, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Nullable`1, Boolean, Boolean, Nullable`1, Nullable`1, Boolean, Nullable`1, Boolean, Boolean, Nullable`1, Nullable`1, Nullable`1, String, String) を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal WoID As Global.System.Nullable(Of Integer), ByVal 労働契約締結 As Boolean, ByVal 社会保険資格取得 As Boolean, ByVal 雇用保険資格取得 As Boolean, ByVal _給与所得者の扶養控除等_異動_申告書提出 As Boolean, ByVal 給与所得者の源泉徴収票提出 As Boolean, ByVal 転勤等による特別徴収届出書提出 As Boolean, ByVal 社会保険資格喪失手続き As Boolean, ByVal 雇用保険資格喪失手続き As Boolean, ByVal 給与所得の源泉徴収表交付 As Boolean, ByVal 退職所得の源泉徴収票交付 As Boolean, ByVal 基本給 As Global.System.Nullable(Of Decimal), ByVal 日給 As Global.System.Nullable(Of Decimal), ByVal 時給 As Global.System.Nullable(Of Decimal), ByVal 残業単価 As Global.System.Nullable(Of Decimal), ByVal 深夜残業単価 As Global.System.Nullable(Of Decimal), ByVal 休日残業単価 As Global.System.Nullable(Of Decimal), ByVal 家族手当 As Global.System.Nullable(Of Decimal), ByVal 業務手当 As Global.System.Nullable(Of Decimal), ByVal 役職手当 As Global.System.Nullable(Of Decimal), ByVal 皆勤手当 As Global.System.Nullable(Of Decimal), ByVal 課税分交通費 As Global.System.Nullable(Of Decimal), ByVal 非課税分交通費 As Global.System.Nullable(Of Decimal), ByVal 健康保険標準報酬月額 As Global.System.Nullable(Of Decimal), ByVal 健康保険標準報酬日額 As Global.System.Nullable(Of Decimal), ByVal _健康保険_厚生年金の加入 As Boolean, ByVal 介護保険40歳以上65歳未満に該当 As Boolean, ByVal 厚生年金保険標準報酬月額 As Global.System.Nullable(Of Decimal), ByVal 厚生年金保険標準報酬日額 As Global.System.Nullable(Of Decimal), ByVal 雇用保険の加入 As Boolean, ByVal 扶養家族数 As Global.System.Nullable(Of Integer), ByVal 配偶者有 As Boolean, ByVal 配偶者無 As Boolean, ByVal 住民税第1回目 As Global.System.Nullable(Of Decimal), ByVal 住民税第2回目以降 As Global.System.Nullable(Of Decimal), ByVal 積立金 As Global.System.Nullable(Of Decimal), ByVal メモ1 As String, ByVal メモ2 As String) As Integer
            If (WoID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(WoID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(労働契約締結,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(社会保険資格取得,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(雇用保険資格取得,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(_給与所得者の扶養控除等_異動_申告書提出,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(給与所得者の源泉徴収票提出,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(転勤等による特別徴収届出書提出,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(社会保険資格喪失手続き,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(雇用保険資格喪失手続き,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(給与所得の源泉徴収表交付,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(退職所得の源泉徴収票交付,Boolean)
            If (基本給.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(基本給.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (日給.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(日給.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (時給.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(時給.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (残業単価.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(残業単価.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (深夜残業単価.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(深夜残業単価.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (休日残業単価.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(休日残業単価.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (家族手当.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(家族手当.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (業務手当.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(業務手当.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (役職手当.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(役職手当.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (皆勤手当.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(皆勤手当.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (課税分交通費.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(課税分交通費.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (非課税分交通費.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(非課税分交通費.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (健康保険標準報酬月額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(健康保険標準報酬月額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (健康保険標準報酬日額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(健康保険標準報酬日額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(_健康保険_厚生年金の加入,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(介護保険40歳以上65歳未満に該当,Boolean)
            If (厚生年金保険標準報酬月額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(厚生年金保険標準報酬月額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (厚生年金保険標準報酬日額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(厚生年金保険標準報酬日額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(雇用保険の加入,Boolean)
            If (扶養家族数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(扶養家族数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(配偶者有,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(配偶者無,Boolean)
            If (住民税第1回目.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(住民税第1回目.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (住民税第2回目以降.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(住民税第2回目以降.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (積立金.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(積立金.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (メモ1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(メモ1,String)
            End If
            If (メモ2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(メモ2,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
