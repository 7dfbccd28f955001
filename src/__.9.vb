' Checks the required entries of a registration form for staff details, work days, pay type and
' work-time slots. DataCheck tests one rule after another and stops at the first failure. On a
' failure it shows a confirmation message, moves focus toward the field to fix, and returns False.
' It returns True only when every rule passes. A separate button handler opens 基本データ.
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because of the ElseIf chain, only the first problem found is reported, so a user with
    ''' several gaps fixes them one at a time. Callers should treat False as "stay on the form".
    ''' </summary>
    Private Function DataCheck() As Boolean

        '「資格」名が選択されていない場合(初期値は空白)
        If cbo資格.Text = "" Then
            MsgBox("「資格」が選択されていません", vbOKOnly, "確認")
            cbo資格.Select()
            Return False

            '「形態」が選択されていない場合(初期値は空白)
        ElseIf cbo勤務形態.Text = "" Then
            MsgBox("「勤務形態」が選択されていません", vbOKOnly, "確認")
            cbo勤務形態.Select()
            Return False

            '「年齢」が記入されていない場合(未記入の場合は記入画面を参照させる)
        ElseIf txtスタッフ年齢.Text = "" Then
            MsgBox("「年齢」が記入されていません", vbOKOnly, "確認")
            btnサービス実施者年齢変換.Select()
            Return False

            '「実施者連絡先(自宅電話)」未記入で「携帯電話番号」が未記入の場合
        ElseIf txt実施者連絡先.Text = "" And Microsoft.VisualBasic.Left(txt携帯電話番号.Text, 1) <> "0" Then
            ' Passes when the home number is filled, or when the mobile number starts with "0".
            ' For example, an empty home number with a mobile of "090…" passes, while an empty
            ' home number with an empty mobile fails.
            MsgBox("「連絡先の自宅電話番号または携帯電話番号」が記入されていません", vbOKOnly, "確認")
            txt実施者連絡先.Select()
            Return False

            '勤務日が全て未選択の場合
        ElseIf chk出勤日月.Checked = False And chk出勤日火.Checked = False And chk出勤日水.Checked = False And chk出勤日木.Checked = False And chk出勤日金.Checked = False And chk出勤日土.Checked = False And chk出勤日日.Checked = False Then
            MsgBox("「出勤日」が選択されていません", vbOKOnly, "確認")
            Label35.Select()
            Return False

        ElseIf cbo実施年月.Text = "" Then
            MsgBox("「実施年月」が選択されていません", vbOKOnly, "確認")
            cbo実施年月.Select()
            Return False

            '「給与の種類」が未選択の場合(初期値は選択無し)
        ElseIf rdo時給.Checked = False And rdo日給.Checked = False And rdo月給.Checked = False Then
            MsgBox("「給与の種類」が選択されていません", vbOKOnly, "確認")
            rdo時給.Select()
            Return False

            'ラジオボタン「時給」を選択し、「時給金額」が未記入の場合
        ElseIf rdo時給.Checked = True And txt時給.Text = "" Then
            MsgBox("「時給金額」が記入されていません", vbOKOnly, "確認")
            txt時給.Select()
            Return False

            'ラジオボタン「日給」を選択し、「日給金額」が未記入の場合
        ElseIf rdo日給.Checked = True And txt日給.Text = "" Then
            MsgBox("「日給金額」が記入されていません", vbOKOnly, "確認")
            txt日給.Select()
            Return False

            'ラジオボタン「月給」を選択し、「月給金額」が未記入の場合
        ElseIf rdo月給.Checked = True And txt月給.Text = "" Then
            MsgBox("「月給金額」が記入されていません", vbOKOnly, "確認")
            txt月給.Select()
            Return False

        ElseIf txt勤務時間帯開始1.Text <> "" And txt勤務時間帯終了1.Text = "" Then
            ' Only a start time without an end time is rejected. An end time without a start time,
            ' or two empty fields, passes.
            MsgBox("「勤務時間帯1終了」が記入されていません", vbOKOnly, "確認")
            txt勤務時間帯終了1.Select()
            Return False

        ElseIf txt勤務時間帯開始2.Text <> "" And txt勤務時間帯終了2.Text = "" Then
            MsgBox("「勤務時間帯2終了」が記入されていません", vbOKOnly, "確認")
            txt勤務時間帯終了2.Select()
            Return False

        ElseIf txt勤務時間帯開始3.Text <> "" And txt勤務時間帯終了3.Text = "" Then
            MsgBox("「勤務時間帯3終了」が記入されていません", vbOKOnly, "確認")
            txt勤務時間帯終了3.Select()
            Return False

        ElseIf txt勤務時間帯開始4.Text <> "" And txt勤務時間帯終了4.Text = "" Then
            MsgBox("「勤務時間帯4終了」が記入されていません", vbOKOnly, "確認")
            txt勤務時間帯終了4.Select()
            Return False

        Else
            ' Reached only when none of the checks above matched.
            Return True

        End If

    End Function

    Private Sub Button5_Click_1(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        基本データ.Show()
    End Sub
End Class
