''' <summary>
''' 住宅借入金等特別控除の入力。登録は、モジュール住宅借入金等特別控除の登録で保存する。
''' </summary>
Public Class 年末調整関連

    Private Sub 年末調整関連_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.住宅借入金特別控除TableAdapter.Fill(Me.給与計算体験版DBDataSet.住宅借入金特別控除)

        '登録済みの値を表示する
        If Me.給与計算体験版DBDataSet.住宅借入金特別控除.Rows.Count > 0 Then
            ' Only the first row is shown; with no rows the boxes keep their designer text.
            Dim row As DataRow = Me.給与計算体験版DBDataSet.住宅借入金特別控除.Rows(0)
            For Each col As DataColumn In row.Table.Columns
                ' Each column name is looked up as a control name among this form's direct
                ' controls only, since the search is not recursive; columns without such a control
                ' are skipped.
                For Each box As Control In Me.Controls.Find(col.ColumnName, False)
                    box.Text = row(col).ToString
                Next
            Next
            住宅借入金関連適用年度.Text = row("適用年度").ToString
        End If
    End Sub

    Private Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click
        住宅借入金等特別控除.登録()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub
End Class
