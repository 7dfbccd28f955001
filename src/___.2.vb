' Paints a title on the form: 平成 plus two digits from 登録.cbo実施年月's text, adjusted by the current
' month, plus Label26's text, drawn with a silver shadow.
Partial Public Class 集計表
    Inherits System.Windows.Forms.Form

    Private Sub 集計表_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        SW = True

        If SW = True Then
            Call 作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If

    End Sub


    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim myFont1 As New Font("MS UI Gothic", 22, FontStyle.Regular)
        Dim myFont2 As Font
        Dim myBrush As SolidBrush
        Dim 文 As String

        Dim b As New SolidBrush(Color.Silver)

        If Month(Now) = 11 Or Month(Now) = 12 Then
            文 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label26.Text
        End If

        ' January to June subtracts one from those digits, e.g. "25" gives 24; June also matches
        ' the next block, which overwrites this.
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            文 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & Label26.Text
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            文 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label26.Text
        End If

        myBrush = New SolidBrush(Color.Purple)

        ' Silver is drawn first, 4 pixels lower right, so the purple text drawn over it looks
        ' shadowed.
        e.Graphics.DrawString(文, myFont1, b, 67, 39)

        e.Graphics.DrawString(文, myFont1, myBrush, 63, 35)

        myFont2 = New Font("MS UI Gothic", 23, FontStyle.Regular)

        myFont2.Dispose()
        myFont1.Dispose()
        b.Dispose()
        myBrush.Dispose()

    End Sub
    
End Class
