' Declares the designer-generated part of a Windows Forms data-entry window. It holds the text
' boxes, labels and check boxes, plus the typed dataset with its table adapters and binding
' sources that connect the controls to database tables. The constructor builds the control tree
' before the form is used, and Dispose releases the component container before the base form tears
' down its handle. Two form-level fields hold a Boolean flag and the help file path.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and wires every control, adapter and binding source declared
    ''' below; touching any of them before this call returns would hit Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form still frees its window resources even if disposing
        ' the components throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is released only on an explicit
            ' Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of this partial class attach event
    ''' procedures to these controls.
    ''' </summary>
    Friend WithEvents txt実施者氏名 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txt実施者整理番号 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt配偶者名 As System.Windows.Forms.TextBox
    Friend WithEvents lbl配偶者名 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two spouse check boxes are separate controls, so nothing here keeps them from both being
    ''' checked.
    ''' </summary>
    Friend WithEvents chk配偶者無 As System.Windows.Forms.CheckBox
    Friend WithEvents chk配偶者有 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' In-memory copy of the tables; the table adapters fill it from the database and the binding
    ''' sources expose its rows to the controls.
    ''' </summary>
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents 事業者登録BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 事業者登録TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.事業者登録TableAdapter
    ''' <summary>
    ''' Coordinates saving changes across the individual table adapters in one operation, so related
    ''' tables are written together.
    ''' </summary>
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents サービス実施者TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter
    Friend WithEvents サービス実施者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 基本給設定見直しTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter
    ''' <summary>
    ''' Navigator buttons move, add and delete rows on whichever binding source it is attached to.
    ''' </summary>
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TblWorkOrderTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.tblWorkOrderTableAdapter
    Friend WithEvents 基本データTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本データTableAdapter
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents 介護支援事業者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 介護支援事業者TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.介護支援事業者TableAdapter
    Friend WithEvents 介護支援事業者DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A second binding source over the same table keeps its own current position, independent of
    ''' the first.
    ''' </summary>
    Friend WithEvents サービス実施者BindingSource1 As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Boolean field that starts as False when the form is created.
    ''' </summary>
    Dim SW As Boolean
    ''' <summary>
    ''' Absolute path, so help only opens when the .chm file sits exactly at this location on the
    ''' machine.
    ''' </summary>
    Dim helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"
End Class
