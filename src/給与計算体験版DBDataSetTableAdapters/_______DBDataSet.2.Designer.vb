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
    Public Class Q_賞与下期TableAdapter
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
            tableMapping.DataSetTable = "Q_賞与下期"
            tableMapping.ColumnMappings.Add("WoID", "WoID")
            tableMapping.ColumnMappings.Add("所属コード", "所属コード")
            tableMapping.ColumnMappings.Add("健康保険厚生年金の加入", "健康保険厚生年金の加入")
            tableMapping.ColumnMappings.Add("介護保険40歳以上65歳未満に該当", "介護保険40歳以上65歳未満に該当")
            tableMapping.ColumnMappings.Add("雇用保険の加入", "雇用保険の加入")
            tableMapping.ColumnMappings.Add("扶養家族数", "扶養家族数")
            tableMapping.ColumnMappings.Add("前月の課税対象額", "前月の課税対象額")
            tableMapping.ColumnMappings.Add("所得税率", "所得税率")
            tableMapping.ColumnMappings.Add("賞与額", "賞与額")
            tableMapping.ColumnMappings.Add("賞与及び諸手当の合計", "賞与及び諸手当の合計")
            tableMapping.ColumnMappings.Add("その他の非課税分", "その他の非課税分")
            tableMapping.ColumnMappings.Add("非課税額計", "非課税額計")
            tableMapping.ColumnMappings.Add("総支給額", "総支給額")
            tableMapping.ColumnMappings.Add("健康保険料", "健康保険料")
            tableMapping.ColumnMappings.Add("介護保険料", "介護保険料")
            tableMapping.ColumnMappings.Add("厚生年金保険料", "厚生年金保険料")
            tableMapping.ColumnMappings.Add("雇用保険料", "雇用保険料")
            tableMapping.ColumnMappings.Add("社会保険料調整額", "社会保険料調整額")
            tableMapping.ColumnMappings.Add("社会保険料控除額の合計", "社会保険料控除額の合計")
            tableMapping.ColumnMappings.Add("課税対象額", "課税対象額")
            tableMapping.ColumnMappings.Add("源泉所得税", "源泉所得税")
            tableMapping.ColumnMappings.Add("住民税", "住民税")
            tableMapping.ColumnMappings.Add("税金等控除額の合計", "税金等控除額の合計")
            tableMapping.ColumnMappings.Add("総控除額", "総控除額")
            tableMapping.ColumnMappings.Add("税還付", "税還付")
            tableMapping.ColumnMappings.Add("年末調整不足額", "年末調整不足額")
            tableMapping.ColumnMappings.Add("差引支給額", "差引支給額")
            tableMapping.ColumnMappings.Add("就業日数", "就業日数")
            tableMapping.ColumnMappings.Add("出勤日数", "出勤日数")
            tableMapping.ColumnMappings.Add("有給休暇日数", "有給休暇日数")
            tableMapping.ColumnMappings.Add("特別日数", "特別日数")
            tableMapping.ColumnMappings.Add("欠勤日数", "欠勤日数")
            tableMapping.ColumnMappings.Add("遅刻日数", "遅刻日数")
            tableMapping.ColumnMappings.Add("代休日数", "代休日数")
            tableMapping.ColumnMappings.Add("出勤時間", "出勤時間")
            tableMapping.ColumnMappings.Add("残業時間", "残業時間")
            tableMapping.ColumnMappings.Add("深夜残業時間", "深夜残業時間")
            tableMapping.ColumnMappings.Add("休日出勤時間", "休日出勤時間")
            tableMapping.ColumnMappings.Add("賞与月1", "賞与月1")
            tableMapping.ColumnMappings.Add("賞与月2", "賞与月2")
            tableMapping.ColumnMappings.Add("賞与月3", "賞与月3")
            tableMapping.ColumnMappings.Add("賞与月4", "賞与月4")
            tableMapping.ColumnMappings.Add("支給年月", "支給年月")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT WoID, 所属コード, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, 前" & _ 
                "月の課税対象額, 所得税率, 賞与額, 賞与及び諸手当の合計, その他の非課税分, 非課税額計, 総支給額, 健康保険料, 介護保険料, 厚生年金保" & _ 
                "険料, 雇用保険料, 社会保険料調整額, 社会保険料控除額の合計, 課税対象額, 源泉所得税, 住民税, 税金等控除額の合計, 総控除額, 税還付, 年" & _ 
                "末調整不足額, 差引支給額, 就業日数, 出勤日数, 有給休暇日数, 特別日数, 欠勤日数, 遅刻日数, 代休日数, 出勤時間, 残業時間, 深夜残業" & _ 
                "時間, 休日出勤時間, 賞与月1, 賞与月2, 賞与月3, 賞与月4, 支給年月 FROM Q_賞与下期"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 給与計算体験版DBDataSet.Q_賞与下期DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 給与計算体験版DBDataSet.Q_賞与下期DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As 給与計算体験版DBDataSet.Q_賞与下期DataTable = New 給与計算体験版DBDataSet.Q_賞与下期DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q_賞与上期TableAdapter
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
            tableMapping.DataSetTable = "Q_賞与上期"
            tableMapping.ColumnMappings.Add("WoID", "WoID")
            tableMapping.ColumnMappings.Add("所属コード", "所属コード")
            tableMapping.ColumnMappings.Add("健康保険厚生年金の加入", "健康保険厚生年金の加入")
            tableMapping.ColumnMappings.Add("介護保険40歳以上65歳未満に該当", "介護保険40歳以上65歳未満に該当")
            tableMapping.ColumnMappings.Add("雇用保険の加入", "雇用保険の加入")
            tableMapping.ColumnMappings.Add("扶養家族数", "扶養家族数")
            tableMapping.ColumnMappings.Add("前月の課税対象額", "前月の課税対象額")
            tableMapping.ColumnMappings.Add("所得税率", "所得税率")
            tableMapping.ColumnMappings.Add("賞与額", "賞与額")
            tableMapping.ColumnMappings.Add("賞与及び諸手当の合計", "賞与及び諸手当の合計")
            tableMapping.ColumnMappings.Add("その他の非課税分", "その他の非課税分")
            tableMapping.ColumnMappings.Add("非課税額計", "非課税額計")
            tableMapping.ColumnMappings.Add("総支給額", "総支給額")
            tableMapping.ColumnMappings.Add("健康保険料", "健康保険料")
            tableMapping.ColumnMappings.Add("介護保険料", "介護保険料")
            tableMapping.ColumnMappings.Add("厚生年金保険料", "厚生年金保険料")
            tableMapping.ColumnMappings.Add("雇用保険料", "雇用保険料")
            tableMapping.ColumnMappings.Add("社会保険料調整額", "社会保険料調整額")
            tableMapping.ColumnMappings.Add("社会保険料控除額の合計", "社会保険料控除額の合計")
            tableMapping.ColumnMappings.Add("課税対象額", "課税対象額")
            tableMapping.ColumnMappings.Add("源泉所得税", "源泉所得税")
            tableMapping.ColumnMappings.Add("住民税", "住民税")
            tableMapping.ColumnMappings.Add("税金等控除額の合計", "税金等控除額の合計")
            tableMapping.ColumnMappings.Add("総控除額", "総控除額")
            tableMapping.ColumnMappings.Add("税還付", "税還付")
            tableMapping.ColumnMappings.Add("年末調整不足額", "年末調整不足額")
            tableMapping.ColumnMappings.Add("差引支給額", "差引支給額")
            tableMapping.ColumnMappings.Add("就業日数", "就業日数")
            tableMapping.ColumnMappings.Add("出勤日数", "出勤日数")
            tableMapping.ColumnMappings.Add("有給休暇日数", "有給休暇日数")
            tableMapping.ColumnMappings.Add("特別日数", "特別日数")
            tableMapping.ColumnMappings.Add("欠勤日数", "欠勤日数")
            tableMapping.ColumnMappings.Add("遅刻日数", "遅刻日数")
            tableMapping.ColumnMappings.Add("代休日数", "代休日数")
            tableMapping.ColumnMappings.Add("出勤時間", "出勤時間")
            tableMapping.ColumnMappings.Add("残業時間", "残業時間")
            tableMapping.ColumnMappings.Add("深夜残業時間", "深夜残業時間")
            tableMapping.ColumnMappings.Add("休日出勤時間", "休日出勤時間")
            tableMapping.ColumnMappings.Add("賞与月1", "賞与月1")
            tableMapping.ColumnMappings.Add("賞与月2", "賞与月2")
            tableMapping.ColumnMappings.Add("賞与月3", "賞与月3")
            tableMapping.ColumnMappings.Add("賞与月4", "賞与月4")
            tableMapping.ColumnMappings.Add("支給年月", "支給年月")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT WoID, 所属コード, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, 前" & _ 
                "月の課税対象額, 所得税率, 賞与額, 賞与及び諸手当の合計, その他の非課税分, 非課税額計, 総支給額, 健康保険料, 介護保険料, 厚生年金保" & _ 
                "険料, 雇用保険料, 社会保険料調整額, 社会保険料控除額の合計, 課税対象額, 源泉所得税, 住民税, 税金等控除額の合計, 総控除額, 税還付, 年" & _ 
                "末調整不足額, 差引支給額, 就業日数, 出勤日数, 有給休暇日数, 特別日数, 欠勤日数, 遅刻日数, 代休日数, 出勤時間, 残業時間, 深夜残業" & _ 
                "時間, 休日出勤時間, 賞与月1, 賞与月2, 賞与月3, 賞与月4, 支給年月 FROM Q_賞与上期"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As 給与計算体験版DBDataSet.Q_賞与上期DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As 給与計算体験版DBDataSet.Q_賞与上期DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As 給与計算体験版DBDataSet.Q_賞与上期DataTable = New 給与計算体験版DBDataSet.Q_賞与上期DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
