''' <summary>
''' 賞与計算に関わる画面を開く。各画面は閉じるとここへ戻る。
''' </summary>
Public Class 賞与計算

    ''' <summary>
    ''' Each button shows the default instance of its screen while this menu stays open.
    ''' </summary>
    Private Sub cmd賞与の設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd賞与の設定.Click
        賞与の設定A.Show()
    End Sub

    Private Sub cmd賞与一覧表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd賞与一覧表.Click
        賞与一覧表.Show()
    End Sub

    Private Sub cmd個人別賞与一覧表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd個人別賞与一覧表.Click
        個人別賞与一覧表.Show()
    End Sub

    Private Sub cmd賞与計算関連_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd賞与計算関連.Click
        賞与計算関連.Show()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' This menu closes before the title menu is shown again.
        Me.Close()
        タイトル.Show()
    End Sub
End Class
