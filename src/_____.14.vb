<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DesignerGenerated attribute marks this part of the partial class as owned by the Windows
    ''' Forms designer. The designer rewrites it when the form is edited, so hand edits here can be
    ''' lost. Event handling and calculation belong in the other part of 賞与一覧表.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The RectangleShape fields are PowerPacks shapes, not Windows Forms controls. They sit in a
    ''' ShapeContainer's Shapes collection, so walking Me.Controls, or any panel's Controls, never
    ''' reaches them. WithEvents lets a method attach to their events with a Handles clause, and
    ''' assigning a new shape to one of these fields moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents RectangleShape266 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape265 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, including through
    ''' the Visual Basic default instance of the form. Renaming one must be matched wherever it is
    ''' used outside this form as well as inside it.
    ''' </summary>
    Friend WithEvents RectangleShape264 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape263 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape262 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape261 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' The numbers in these names are not contiguous. After 260 the next field is 258, then 256, so
    ''' 259 and 257 have no field, and the list also jumps from 244 to 239 and from 213 to 211. Code
    ''' that builds a name such as "RectangleShape" &amp; n and looks it up must allow for numbers
    ''' that match nothing.
    ''' </summary>
    Friend WithEvents RectangleShape260 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape258 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape256 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape255 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape254 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape244 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape239 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape238 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape237 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape236 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape235 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape234 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape233 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape232 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape231 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape230 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape229 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape228 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape227 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape226 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape225 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape224 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape223 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape222 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape221 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape220 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape219 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape218 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape217 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape216 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape215 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape213 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape211 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape210 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape209 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape199 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape194 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape193 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape192 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape191 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape190 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape189 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape188 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape187 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape186 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape185 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape184 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape183 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape182 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape181 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape180 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape179 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape178 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape177 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape176 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape175 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape174 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape173 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape172 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape171 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape170 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape168 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape166 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape165 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape164 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' The gaps repeat at a distance of 90: 254, 244 and 239 recur as 164, 154 and 149, and again
    ''' as 74, 64 and 59. Any code that steps through shapes by number has to skip the same holes in
    ''' each run.
    ''' </summary>
    Friend WithEvents RectangleShape154 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape149 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape148 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape147 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape146 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape145 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape144 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape143 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape142 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape141 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape140 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape139 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape138 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape137 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape136 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape135 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape134 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape133 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape132 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape131 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape130 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape129 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape128 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape127 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape126 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape125 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape123 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape121 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape120 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape119 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape109 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape104 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape103 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape102 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape101 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape100 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape99 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape98 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape97 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape96 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape95 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape94 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape93 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape92 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape91 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape90 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape89 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape88 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape87 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape86 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape85 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape84 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape83 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape82 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape81 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape80 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape78 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape76 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape75 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape74 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape64 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape59 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape58 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape57 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape56 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape48 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape47 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape46 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' RectangleShape55, 54 and 53 come after RectangleShape46 here, so the numbers do not follow
    ''' declaration order. The order of these field declarations has no effect on where the shapes
    ''' are drawn or which one lies on top.
    ''' </summary>
    Friend WithEvents RectangleShape55 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape54 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape53 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape51 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape49 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape45 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape44 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape43 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape42 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape41 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape40 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape39 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape38 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape37 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape36 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape35 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape34 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape33 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape32 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape31 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' RectangleShape8 is declared after RectangleShape1, at the end of the series rather than
    ''' among the single-digit numbers. Looking for it by position in this list would miss it.
    ''' </summary>
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' A Label takes no focus and no typed input, so writing to Label7.Text only changes what is
    ''' shown. With UseMnemonic at its default of True, a single ampersand in that text is taken as
    ''' an access-key marker and not displayed; "&amp;&amp;" is needed to show one.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The check boxes carry the same 1 to 10 suffix as the text boxes in the same row. Code that
    ''' pairs a check box with its row's boxes relies on the suffixes matching.
    ''' </summary>
    Friend WithEvents chk健康保険厚生年金加入10 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each series of check boxes, chk健康保険厚生年金加入 and chk介護保険該当, covers suffixes 1 to 10 exactly
    ''' once, but the declarations run out of order and suffix 1 of both comes last. Code that pairs
    ''' boxes by row has to go by the suffix in the name, not by position here. Setting Checked from
    ''' code raises CheckedChanged just as a click does, so a handler on these boxes also runs while
    ''' values are loaded.
    ''' </summary>
    Friend WithEvents chk健康保険厚生年金加入2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' chk介護保険該当 follows the same rule as the series above: 10, 2, 3, 9, 4, 8, 5, 7 and 6 here,
    ''' with 1 declared two lines further down. With ThreeState left off, CheckState is only Checked
    ''' or Unchecked, so reading Checked as a Boolean covers every state.
    ''' </summary>
    Friend WithEvents chk介護保険該当10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These two suffix-1 declarations complete both series. Without them, a per-row loop from 1 to
    ''' 10 would find row 1 missing in both columns.
    ''' </summary>
    Friend WithEvents chk健康保険厚生年金加入1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' chk雇用保険に加入 is declared for all ten rows, while its text column has only the 合計 box declared.
    ''' </summary>
    Friend WithEvents chk雇用保険に加入10 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike the two series above, chk雇用保険に加入 is declared in order from 10 down to 1. With it,
    ''' each of the ten suffixes has exactly three check boxes, one per series.
    ''' </summary>
    Friend WithEvents chk雇用保険に加入9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cmd個人別帳票一覧表 and cmd帳票作成 are two separate buttons. Each needs its own handler in the other
    ''' part of the class.
    ''' </summary>
    Friend WithEvents cmd個人別帳票一覧表 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Button raises Click for a mouse click, for Space while it has focus, for PerformClick, and
    ''' for Enter or Esc when it is the form's AcceptButton or CancelButton. A handler attached with
    ''' Handles cmd帳票作成.Click runs in each of these cases, so a repeated press runs it again.
    ''' </summary>
    Friend WithEvents cmd帳票作成 As System.Windows.Forms.Button
    ''' <summary>
    ''' 実施月 is a ComboBox field without the cmd, txt or chk prefix used elsewhere. Code that finds
    ''' controls by prefix will not pick it up.
    ''' </summary>
    Friend WithEvents 実施月 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' 給与計算体験版DBDataSet is a typed DataSet generated from the project's schema. Its tables hold
    ''' rows only after a TableAdapter fills them.
    ''' </summary>
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    ''' <summary>
    ''' A BindingSource keeps one current position shared by every control bound through it. Moving
    ''' that position changes what all those controls show at once.
    ''' </summary>
    Friend WithEvents 賞与BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' 賞与TableAdapter moves rows between the database and the 賞与 table of the DataSet. A Fill
    ''' replaces what the form shows, and edits reach the database only when Update is called.
    ''' </summary>
    Friend WithEvents 賞与TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.賞与TableAdapter
    ''' <summary>
    ''' TableAdapterManager saves changes across several tables of the typed DataSet in one call,
    ''' ordering inserts, updates and deletes by the schema's relations. Only the adapters assigned
    ''' to it take part in that save.
    ''' </summary>
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' サービス実施者TableAdapter and サービス実施者BindingSource form a second data path, separate from the 賞与
    ''' one. Filling or saving one table does not touch the other.
    ''' </summary>
    Friend WithEvents サービス実施者TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter
    ''' <summary>
    ''' Current on サービス実施者BindingSource returns the row at Position, and returns Nothing when the
    ''' list is empty and Position is -1, so code reading it should check Count first. Values typed
    ''' into controls bound through it reach the DataTable row only after EndEdit or a move to
    ''' another position. A TableAdapter Update called before that does not see them.
    ''' </summary>
    Friend WithEvents サービス実施者BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' cmd保存ボ is the save button. Renaming it needs the Handles clause in the other part of the
    ''' class to be updated too.
    ''' </summary>
    Friend WithEvents cmd保存ボ As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Enabled to False on cmd保護 stops mouse and keyboard clicks from raising its Click
    ''' event. Its handler stays attached through WithEvents and runs again once Enabled is back to
    ''' True.
    ''' </summary>
    Friend WithEvents cmd保護 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level declares a Private instance field, and a Boolean starts as False when the
    ''' form is constructed. Every method of one 賞与一覧表 instance reads and writes the same SW, while
    ''' separate instances each have their own. Nothing here resets it, so a True left by one step
    ''' stays True for the next until code sets it back.
    ''' </summary>
    Dim SW As Boolean
    ''' <summary>
    ''' helpFileName is a String field with no initializer here, so it is Nothing until code assigns
    ''' it.
    ''' </summary>
    Private helpFileName As String

End Class
