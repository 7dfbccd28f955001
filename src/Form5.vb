' Designer-side half of the 基本データ form: it declares the form's buttons, text boxes, check boxes
' and labels alongside a typed dataset, table adapters and binding sources, all as WithEvents
' fields. The constructor calls InitializeComponent, and Dispose releases the component container
' before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipping on a false disposing keeps finalizer-time cleanup away from managed
            ' objects, and the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is still disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so event handlers elsewhere in the class can attach through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents cmd登録 As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents txt厚生年金保険標準報酬日額 As System.Windows.Forms.TextBox
    Friend WithEvents lbl厚生年金保険標準報酬日額 As System.Windows.Forms.Label
    Friend WithEvents txt健康保険標準報酬日額 As System.Windows.Forms.TextBox
    Friend WithEvents lbl健康保険標準報酬日額 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents chk配偶者無 As System.Windows.Forms.CheckBox
    Friend WithEvents chk配偶者有 As System.Windows.Forms.CheckBox
    Friend WithEvents txt扶養家族数 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' One dataset instance serves every table adapter and binding source declared below.
    ''' </summary>
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents Q_基本データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_基本データTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_基本データTableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents 基本データTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本データTableAdapter
    Friend WithEvents 基本データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 給与TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter
    Friend WithEvents 給与BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 健康保険料額表TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.健康保険料額表TableAdapter
    Friend WithEvents 健康保険料額表BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chk健康保険厚生年金保険の加入 As System.Windows.Forms.CheckBox

    Private SW As Boolean
    ''' <summary>
    ''' Absolute, fixed path, so help opens only when the .chm file sits at exactly this location.
    ''' </summary>
    Private helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"

End Class
