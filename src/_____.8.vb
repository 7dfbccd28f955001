' Windows form whose close button closes it, then shows 給与計算関連.
Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        給与計算関連.Show()
    End Sub
End Class
