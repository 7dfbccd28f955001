' Recalculates base pay on the form: picking a 職務給 value sums the age and job combos into txt基本給,
' and Enter in the budget box rescales it.
Partial Public Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

    Private Sub cbo職務給_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo職務給.SelectedIndexChanged
        txt基本給.Text = Val(cbo年齢給.Text) + Val(cbo職務給.Text)
    End Sub

    Private Sub txt基本給予算額_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt基本給予算額.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The result is budget × txt基本給 ÷ grand total, with commas stripped and Int
            ' truncating; for example, budget 1,000,000, base 200,000 and total 4,000,000 give
            ' 50000.
            txt修正基本給.Text = Int(Val(Replace(txt基本給予算額.Text, ",", "")) * Val(txt基本給.Text) / Val(Replace(txt基本給総合計.Text, ",", "")))
        End If
    End Sub

End Class
