''' <summary>
''' On every repaint, the form draws Label1's text at 18 points as a purple heading over a silver
''' shadow, and its close button closes the form.
''' </summary>
Public Class 配偶者特別控除チェックリスト

    Dim SW As Boolean
    Private Sub 配偶者特別控除チェックリスト_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim fnt As New Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim fnt2 As Font
        Dim Str As String
        Dim sb2 As SolidBrush
        Dim sb As New SolidBrush(Color.Silver)
        Str = Label1.Text
        sb2 = New SolidBrush(Color.Purple)
        ' The silver copy is drawn first so the purple copy covers it: silver starts at (77,24)
        ' and purple at (73,20), so the shadow shows 4 pixels right and 4 pixels down.
        e.Graphics.DrawString(Str, fnt, sb, 77 + 0, 21 + 3)
        e.Graphics.DrawString(Str, fnt, sb2, 77 - 4, 21 - 1)
        fnt2 = New Font("MS UI Gothic", 23, FontStyle.Regular)
        fnt2.Dispose()
        ' Each paint creates its own fonts and brushes, so they are released here before the next
        ' repaint.
        fnt.Dispose()
        sb.Dispose()
        sb2.Dispose()


    End Sub

    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub
End Class
