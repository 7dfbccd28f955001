''' <summary>
''' 給与計算に関わる画面を開く。各画面は閉じるとここへ戻る。
''' </summary>
Public Class 給与計算関連

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        基本データ.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        給与体系.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        基本給設定_見直し.Show()
    End Sub

    ''' <summary>
    ''' The flag is set on the default instance before Show, so it is already in place when the form
    ''' appears.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        給与データ入力.給与計算関連から = True
        給与データ入力.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        給与明細書.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        月別給与一覧表.Show()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' Close comes first and then the title menu is shown; closing this form does not end the
        ' program, since it is タイトル's FormClosed that closes the login form.
        Me.Close()
        タイトル.Show()
    End Sub
End Class
