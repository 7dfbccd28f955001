' Declares the designer-managed fields of a Windows Forms form, kept in a partial class so the
' form designer can regenerate this part apart from any hand-written code. The fields are
' rectangle shapes from the Visual Basic PowerPacks library, generated table adapters and an
' adapter manager for the PayrollAccountingTrial typed dataset, and two private fields. Because
' the controls and adapters are declared WithEvents, handler methods elsewhere in the class can
' attach to their events through Handles clauses. The components container is the designer's
' holder for components it creates, so they can be disposed together with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend makes these shapes reachable from anywhere in the same assembly, not only from this
    ''' form. The numbers in their names skip ranges such as 84 to 95 and 11 to 13, so a name says
    ''' nothing about a shape's place or order on the form.
    ''' </summary>
    Friend WithEvents RectangleShape105 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape104 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape103 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape102 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape101 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape100 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape99 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape98 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape97 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape96 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape83 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape82 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape81 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape80 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape79 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape78 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape77 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape76 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape75 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape74 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape61 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape60 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape59 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape58 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape57 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape56 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape55 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape54 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape53 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape52 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Each adapter is tied to one table of the typed dataset, and TableAdapterManager is the
    ''' generated class that coordinates saving changes through several adapters together.
    ''' </summary>
    Friend WithEvents 源泉徴収票TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.源泉徴収票TableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents 給与賞与年調関連TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与賞与年調関連TableAdapter
    ''' <summary>
    ''' Dim at class level is Private, so this flag is visible only inside the form and starts as
    ''' False.
    ''' </summary>
    Dim SW As Boolean
    ''' <summary>
    ''' Private like SW, this field holds Nothing until something assigns a file name to it.
    ''' </summary>
    Dim helpFileName As String
End Class
