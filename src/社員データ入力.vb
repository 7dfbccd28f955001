''' <summary>
''' Closes this form and shows the 年末調整の事務手順 screen.
''' </summary>
Public Class 社員データ入力

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        年末調整の事務手順.Show()
    End Sub
End Class
