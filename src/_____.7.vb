' Declares the designer half of the 給与明細書 pay-statement form: the constructor, the disposal logic
' and the fields for every control, shape and data component on the screen. The controls fall into
' drawn PowerPacks lines and rectangles, labels and text boxes for the figures, a row of command
' buttons, and a typed DataSet with its BindingSource, TableAdapter and TableAdapterManager. Every
' control field is declared WithEvents, so handlers in the other part of this partial class can
' attach with Handles clauses. The class also holds the help file path.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' By designer convention, the control fields below stay Nothing until InitializeComponent
    ''' runs, so any setup added to this constructor must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base-class Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched. components can also be Nothing when the form holds no
            ' container-tracked components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases the window handle and its child controls, so this call must
            ' happen on both paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These LineShape and RectangleShape fields draw the ruled lines and boxes that make up the
    ''' printed-statement layout. Their numbering does not follow screen position.
    ''' </summary>
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' This is the text box for 当月支給額, kept apart from the attendance and hours boxes declared
    ''' next.
    ''' </summary>
    Friend WithEvents txt当月支給額 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes for the hours figures (出勤, 残業, 深夜残業, 休日出勤) and the day counts (就業, 出勤, 有給, 特別,
    ''' 欠勤, 遅刻). The paired labels that follow caption them.
    ''' </summary>
    Friend WithEvents txt休日出勤時間 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜残業時間 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業時間 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻日数 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤日数 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別日数 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給日数 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤日数 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業日数 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents LineShape29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These are the command buttons for record movement (First, Previous, Next, Last), saving,
    ''' protection, help, report creation and closing. Renaming one breaks any Handles clause that
    ''' refers to it by name.
    ''' </summary>
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents cmd保存 As System.Windows.Forms.Button
    Friend WithEvents cmd保護 As System.Windows.Forms.Button
    Friend WithEvents cmdヘルプ As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmd帳票作成 As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    ''' <summary>
    ''' The typed DataSet holds the tables in memory. The BindingSource links form controls to one
    ''' of its tables.
    ''' </summary>
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents 給与BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The TableAdapter fills the 給与 table from the database and writes changes back.
    ''' TableAdapterManager orders updates across the adapters it is given.
    ''' </summary>
    Friend WithEvents 給与TableAdapter1 As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter
    Friend WithEvents TableAdapterManager1 As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager

    ''' <summary>
    ''' ヘルプファイルの指定（chm、htmファイル）
    ''' </summary>
    Private helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"

End Class
