' A menu form for the year-end adjustment steps. It paints a shadowed heading from Label26's text.
' Each panel and its matching label open the same target form. The first group of handlers hides
' this form, so its state is kept for a later Show. The second group closes it, and the close
' button returns to the タイトル and 登録 forms.
Option Explicit On

Imports System.Drawing.Drawing2D ''描画画像の生成
Public Class 年末調整の事務手順
    Dim SW As Boolean
    ''' <summary>
    ''' Runs on every repaint, including the one that Refresh in the Load handler forces. The
    ''' heading is redrawn each time because Paint output is not kept between repaints.
    ''' </summary>
    Private Sub 年末調整の事務手順_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SW = True
        If SW = True Then
            '作成
            作成(e)
        Else
            'クリア
            e.Graphics.Clear(BackColor)
        End If
    End Sub
#Region " 線の描画 "
    ''' <summary>
    ''' Draws the heading directly onto the form surface in pixel coordinates, using the Graphics
    ''' object supplied by the Paint event.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        'グラフィックスの基本単位はピクセル単位
        Dim font1 As New Font("MS UI Gothic", 22, FontStyle.Regular)

        ' The silver copy is drawn 4 pixels right and 4 pixels down from the purple copy, at
        ' (257,59) against (253,55). Drawing it first leaves it showing as a drop shadow behind
        ' the purple text. Drawing them in the other order would cover the purple text with
        ' silver.
        e.Graphics.DrawString(Label26.Text, font1, Brushes.Silver, 257, 59)
        e.Graphics.DrawString(Label26.Text, font1, Brushes.Purple, 253, 55)
        Dim font2 As New Font("MS UI Gothic", 23, FontStyle.Regular)
        ' Font objects hold GDI handles, and this method runs on every paint, so they are released
        ' here rather than left for collection.
        font1.Dispose()
        font2.Dispose()


    End Sub
#End Region
    Private Sub 年末調整の事務手順_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SW = True
        ' Refresh invalidates the form and repaints it at once, which runs the Paint handler and
        ' draws the heading.
        Me.Refresh()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' Showing タイトル and 登録 after Close relies on VB default form instances, which are created
        ' on first access if needed.
        Me.Close()
        タイトル.Show()
        登録.Show()
    End Sub

    Private Sub pnl社員データ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl社員データ入力.Click
        ' Hide keeps this instance and its state alive, so a later Show of 年末調整の事務手順 brings back
        ' the same form.
        Me.Hide()
        社員データ入力.Show()
    End Sub

    ''' <summary>
    ''' Labels and panels are wired in pairs to identical actions, so clicking either one has the
    ''' same effect.
    ''' </summary>
    Private Sub lbl社員データ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl社員データ入力.Click
        Me.Hide()
        社員データ入力.Show()
    End Sub

    Private Sub pnl報酬_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl報酬.Click
        Me.Hide()
        報酬.Show()
    End Sub

    Private Sub lbl報酬_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl報酬.Click
        Me.Hide()
        報酬.Show()
    End Sub

    Private Sub pnl集計表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl集計表.Click
        Me.Hide()
        集計表.Show()
    End Sub

    Private Sub lbl集計表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl集計表.Click
        Me.Hide()
        集計表.Show()
    End Sub

    Private Sub pnl給与支払報告書_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl給与支払報告書.Click
        Me.Hide()
        給与支払報告書.Show()
    End Sub

    Private Sub lbl給与支払報告書_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl給与支払報告書.Click
        Me.Hide()
        給与支払報告書.Show()
    End Sub

    Private Sub lbl住宅借入金_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl住宅借入金.Click
        Me.Hide()
        住宅借入金等特別控除関係チェックリスト.Show()
    End Sub

    Private Sub pnl住宅借入金_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl住宅借入金.Click
        Me.Hide()
        住宅借入金等特別控除関係チェックリスト.Show()
    End Sub

    Private Sub pnl扶養控除等異動申告_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl扶養控除等異動申告.Click
        Me.Hide()
        扶養控除等異動申告書.Show()
    End Sub

    Private Sub lbl扶養控除等異動申告_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl扶養控除等異動申告.Click
        Me.Hide()
        扶養控除等異動申告書.Show()

    End Sub

    Private Sub lbl配偶者特別控除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl配偶者特別控除.Click
        Me.Hide()
        配偶者特別控除の申告書.Show()
    End Sub

    Private Sub pnl配偶者特別控除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl配偶者特別控除.Click
        Me.Hide()
        配偶者特別控除の申告書.Show()
    End Sub

    Private Sub pnl保険料控除申請_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl保険料控除申請.Click
        ' Unlike the Hide handlers above, Close disposes this default instance, so the next
        ' reference to 年末調整の事務手順 creates a fresh form.
        Me.Close()
        保険料控除申告書データ.Show()
    End Sub

    Private Sub lbl保険料控除申請_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl保険料控除申請.Click
        Me.Close()
        保険料控除申告書データ.Show()

    End Sub

    Private Sub pnl過不足一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl過不足一覧.Click
        Me.Close()
        過不足金額一覧.Show()
    End Sub

    Private Sub lbl過不足一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl過不足一覧.Click
        Me.Close()
        過不足金額一覧.Show()
    End Sub

    Private Sub pnl源泉徴収簿一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl源泉徴収簿一覧.Click
        Me.Close()
        源泉徴収簿一覧.Show()
    End Sub

    Private Sub lbl源泉徴収簿一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl源泉徴収簿一覧.Click
        Me.Close()
        源泉徴収簿一覧.Show()
    End Sub

    Private Sub pnl給与データ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl給与データ入力.Click
        ' The target form's 給与計算関連から field is set to False before Show, so its value is in place
        ' when that form's Load and Shown handlers run.
        Me.Close()
        給与データ入力.給与計算関連から = False
        給与データ入力.Show()
    End Sub

    Private Sub lbl給与データ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl給与データ入力.Click
        ' Same action as the panel handler above, including resetting 給与計算関連から before Show.
        Me.Close()
        給与データ入力.給与計算関連から = False
        給与データ入力.Show()

    End Sub

    Private Sub pnl賃金台帳_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl賃金台帳.Click
        Me.Close()
        所得税源泉徴収簿兼賃金台帳.Show()
    End Sub

    Private Sub lbl賃金台帳_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl賃金台帳.Click
        Me.Close()
        所得税源泉徴収簿兼賃金台帳.Show()
    End Sub

    ''' <summary>
    ''' Opens the same form as pnl源泉徴収票, closing this menu first.
    ''' </summary>
    Private Sub lbl源泉徴収票_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl源泉徴収票.Click
        Me.Close()
        給与所得の源泉徴収票.Show()
    End Sub

    Private Sub pnl源泉徴収票_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl源泉徴収票.Click
        Me.Close()
        給与所得の源泉徴収票.Show()
    End Sub
End Class
