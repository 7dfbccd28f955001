' Provides the spouse special deduction declaration form: it holds the form's controls and data
' components, paints a shadowed three-line title on Panel1, and loads the declaration table when
' it opens. Panel1's Paint handler calls 作成, which builds the title from the current year and the
' texts of Label36 and Label37. Loading fills the typed dataset's table through its table adapter,
' and RefreshData runs afterwards only if RadioButton1 is checked. The close button hides this
' form and shows 年末調整の事務手順.
Option Explicit On

Partial Public Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txt給与所得収入2 As System.Windows.Forms.TextBox
    Friend WithEvents txt給与所得所得金額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt給与所得必要経費1 As System.Windows.Forms.TextBox
    Friend WithEvents txt給与所得収入1 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者氏名5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者氏名4 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者氏名3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者氏名2 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者氏名1 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名5 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名4 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名3 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名2 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得収入1 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得所得金額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得収入3 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得必要経費1 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得必要経費2 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得収入4 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得必要経費5 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得所得金額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得収入2 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得所得金額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得必要経費3 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得収入5 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得必要経費4 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得所得金額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt退職所得所得金額5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Typed dataset whose 配偶者特別控除申告書 table the table adapter fills when the form loads.
    ''' </summary>
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents 配偶者特別控除申告書BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 配偶者特別控除申告書TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.配偶者特別控除申告書TableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager

    ''' <summary>
    ''' Set to True at the start of every Panel1 paint, before it is tested.
    ''' </summary>
    Private SW As Boolean
    ''' <summary>
    ''' Path to the compiled help file, fixed to the local drive.
    ''' </summary>
    Private helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"
    ''' <summary>
    ''' Draws the title onto whatever surface raised the paint event; it creates and disposes its
    ''' own fonts and brushes on each call, so nothing is kept between repaints.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim fnt As New Font("MS UI Gothic", 18, FontStyle.Regular) ' フォント設定
        Dim fnt2 As Font
        Dim back_brush As SolidBrush    ' バックブラシ
        Dim front_brush As SolidBrush   ' フロントブラシ
        Dim str1 As String
        Dim back_brush1 As New SolidBrush(Color.Silver)   ' バックブラシ
        Dim radio As String

        ' Takes the first four characters of the short date as the Western year and subtracts 1988
        ' to get the Heisei year, so this holds only where the current culture's short date begins
        ' with a four-digit year.
        str1 = "平成" & Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988 & "年分" & vbCrLf _
            & Label36.Text & vbCrLf _
            & Label37.Text
        front_brush = New SolidBrush(Color.Purple)

        '文字の影をつける
        e.Graphics.DrawString(str1, fnt, back_brush1, 22, 25)  ' 右下にずらして影を描画
        e.Graphics.DrawString(str1, fnt, front_brush, 18, 21)  ' 対象文字をフロントブラシで描画(本体)
        fnt2 = New Font("MS UI Gothic", 23, FontStyle.Regular)
        fnt2.Dispose()
        fnt.Dispose()
        back_brush1.Dispose()
        front_brush.Dispose()


    End Sub
    ''' <summary>
    ''' Runs whenever Panel1 needs repainting, so the title is redrawn from scratch each time.
    ''' </summary>
    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        SW = True
        If SW Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        ' The form is closed before the procedure form is shown, handing the user back to that
        ' screen.
        Me.Close()
        年末調整の事務手順.Show()
    End Sub

    Private Sub 配偶者特別控除の申告書_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before RadioButton1 is checked, so RefreshData runs only after the
        ' declaration rows have been loaded.
        Me.配偶者特別控除申告書TableAdapter.Fill(Me.給与計算体験版DBDataSet.配偶者特別控除申告書)

        If RadioButton1.Checked Then
            Call RefreshData()
        End If
    End Sub

End Class
