''' <summary>
''' Draws Label1's text on every repaint, first in silver four pixels right and down, then in purple
''' over it, as a shadowed heading; the close button only closes the form.
''' </summary>
Public Class 保険料控除関係チェックリスト
    Private SW As Boolean
    Private Sub 保険料控除関係チェックリスト_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SW = True
        If SW = True Then
            Call 作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim font As New Font("MS UI Gothic", 16, FontStyle.Bold)

        e.Graphics.DrawString(Label1.Text, font, Brushes.Silver, 37, 24)
        e.Graphics.DrawString(Label1.Text, font, Brushes.Purple, 33, 20)
        font.Dispose()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub
End Class
