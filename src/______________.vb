''' <summary>
''' Each repaint draws Label1's text as a purple heading with a silver shadow, and the close button
''' closes the form.
''' </summary>
Public Class 扶養控除等関係チェックリスト
    Private SW As Boolean
    Private Sub 扶養控除等関係チェックリスト_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' SW is set just before the test, so the Clear branch never runs.
        SW = True
        If SW = True Then
            Call 作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)


        Dim font As New Font("MS UI Gothic", 16, FontStyle.Bold)
        Dim br As New SolidBrush(Color.Silver)
        Dim br1 As New SolidBrush(Color.Purple)

        Dim str As String = Label1.Text

        ' Silver is drawn first, 4 pixels right and down of purple, so purple covers it.
        e.Graphics.DrawString(str, font, br, 37, 24)
        e.Graphics.DrawString(str, font, br1, 33, 20)
        font.Dispose()
        br.Dispose()
        br1.Dispose()
        Dim f As New Font("MS UI Gothic", 23, FontStyle.Regular)
        f.Dispose()

    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub
End Class
