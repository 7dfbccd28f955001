' Declares the designer half of a Windows Forms screen: fields for its panels, labels, text boxes,
' buttons and picture box, plus a typed dataset, binding source, table adapter and adapter manager
' for data binding. The constructor builds them all through InitializeComponent, and Dispose tears
' them down through the components container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 集計表
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is true only on an explicit Dispose call, and the Nothing check
            ' skips the container when none was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing the base call in Finally makes it run even when releasing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    ''' <summary>
    ''' WithEvents on these fields lets event handlers elsewhere in the class attach with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents txt支給額合計 As System.Windows.Forms.TextBox
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents txt人数合計 As System.Windows.Forms.TextBox
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents txt税額合計 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents cmdヘルプ As System.Windows.Forms.Button
    Friend WithEvents cmdチェックリスト As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmd帳票作成 As System.Windows.Forms.Button
    ''' <summary>
    ''' These four fields hold the data components, typed by the project's own generated dataset and
    ''' adapters.
    ''' </summary>
    Friend WithEvents 給与計算DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents 集計表BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 集計表TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.集計表TableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager

    Private SW As Boolean
    ''' <summary>
    ''' A fixed absolute path means help only opens where the file sits at exactly this location.
    ''' </summary>
    Private helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"

    ''' <summary>
    ''' InitializeComponent must run first, so every control field is set before other code touches
    ''' it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
