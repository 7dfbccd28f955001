' Form that paints an era-year caption with a drop shadow on Panel1, fills the 源泉徴収票 table when it
' loads, and shows 年末調整の事務手順 when it closes.
Partial Public Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim fnt1 As New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Regular)

        Dim fnt2 As System.Drawing.Font
        Dim brs As System.Drawing.SolidBrush
        Dim brs2 As New System.Drawing.SolidBrush(Color.Silver)


        ' The caption is "平成" plus characters 2–3 of 登録.cbo実施年月.Text plus Label241.Text. From
        ' January to May that number is reduced by one, so "30" becomes 29. June matches both the
        ' second and third tests, and the third runs last, so June keeps 30.
        Dim 年号 As String

        If Month(Now) = 11 Or Month(Now) = 12 Then

            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label241.Text
        End If

        If Month(Now) >= 1 And Month(Now) <= 6 Then

            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & Label241.Text
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then

            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label241.Text

        End If

        brs = New System.Drawing.SolidBrush(System.Drawing.Color.Purple)

        ' The silver copy is drawn first, 4 pixels lower-right, so the purple text drawn over it
        ' appears to cast a shadow.
        e.Graphics.DrawString(年号, fnt1, brs2, 12, 25)

        e.Graphics.DrawString(年号, fnt1, brs, 8, 21)
        fnt1.Dispose()
        brs.Dispose()
        brs2.Dispose()

        fnt2 = New System.Drawing.Font("MS UI Gothic", 23, FontStyle.Regular)
        fnt2.Dispose()

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If

    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        年末調整の事務手順.Show()
    End Sub

    Private Sub 源泉徴収簿一覧_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        源泉徴収票TableAdapter.Fill(Me.給与計算体験版DBDataSet.源泉徴収票)

        Refreshdata()
    End Sub
End Class
