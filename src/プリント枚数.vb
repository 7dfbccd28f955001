'印刷枚数を聞くダイアログ (帳票作成の後、「引き続き印刷しますか？」で「はい」のときに開く)
Public Class プリント枚数

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The value set here is what ShowDialog returns to the opener, so OK and Cancel are told
        ' apart by it.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
