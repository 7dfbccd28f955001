' Designer half of a Windows Forms form: the constructor runs InitializeComponent, Dispose
' releases the component container, and the fields hold a table adapter manager, two table
' adapters, a binding source and five grid text columns. Being WithEvents, these fields let
' handlers attach through Handles clauses.
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only when disposing is True and it exists, since managed
            ' objects must not be touched during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Form cleanup run even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents 基本給設定見直しTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter
    Friend WithEvents Q_サービス実施者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_サービス実施者TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_サービス実施者TableAdapter
    Friend WithEvents 年齢給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年齢DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 能力給DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 号俸DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes SW Private, and it starts as False.
    ''' </summary>
    Dim SW As Boolean

End Class
