' Partial half of a Windows Forms form holding the designer-declared parts: typed-dataset table
' adapters, two binding sources, a binding navigator toolbar, grid text box columns, and a few
' print-layout fields. The constructor calls InitializeComponent, and the overridden Dispose
' releases the components container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class disposal run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components is Nothing if no container-owned component was created.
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
    ''' WithEvents lets methods of this class attach to these adapters' events with Handles clauses.
    ''' </summary>
    Friend WithEvents 給与TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter
    Friend WithEvents 基本給設定見直しTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter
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
    Friend WithEvents 基本給設定見直しBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_基本給設定見直しBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_基本給設定見直しTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_基本給設定見直しTableAdapter
    ''' <summary>
    ''' TableAdapterManager groups the individual table adapters so their changes can be saved to
    ''' the database in one coordinated update.
    ''' </summary>
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents WoIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年齢DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年齢給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 号俸DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 能力給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 基本給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修正基本給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 基本給予算額DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 実施年月DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A Dim at class level declares a Private field; it starts as False.
    ''' </summary>
    Dim SW As Boolean
    Private Const COLUMN_MARGIN As Integer = 2 ' 印刷セルの横マージン
    ''' <summary>
    ''' ITEM_COUNT fixes the size of haba below, so changing the number of printed labels means
    ''' changing this constant.
    ''' </summary>
    Private Const ITEM_COUNT As Integer = 7 ' 印刷するコントロール（ラベル）の総数
    ''' <summary>
    ''' The upper bound ITEM_COUNT - 1 = 6 gives seven elements, indexes 0 to 6, one per printed
    ''' label, each starting at width and height 0.
    ''' </summary>
    Dim haba(ITEM_COUNT - 1) As SizeF

    ''' <summary>
    ''' Field initializers such as the haba array run before InitializeComponent is called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
