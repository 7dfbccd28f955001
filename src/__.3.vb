' Paints Label1's text onto the form as a purple heading with a silver drop shadow, and returns to
' the タイトル form when the close button is clicked. SW is set just before every paint, so each
' repaint redraws the heading.
Imports System.Drawing.Printing
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    Private Sub btn閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        タイトル.Show()
    End Sub

    '起動時に書く文字列
    Private Sub 登録_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    '文字列の表示サイズや、場所設定
    Private Sub 作成(ByVal e As PaintEventArgs)

        Dim myFont As New Font("MS UI Gothic", 36, FontStyle.Regular)
        Dim mySolidBrush As SolidBrush = New SolidBrush(Color.Silver)
        Dim myStrings As String
        myStrings = Me.Label1.Text
        Dim myPurpleBrush As SolidBrush = New SolidBrush(Color.Purple)
        ' Silver is drawn first at (67,29), then purple over it at (63,25), so the silver copy
        ' shows 4 pixels right and below as a shadow.
        e.Graphics.DrawString(myStrings, myFont, mySolidBrush, 67, 29)
        e.Graphics.DrawString(myStrings, myFont, myPurpleBrush, 63, 25)

        Dim myFont3 As New Font("MS UI Gothic", 23, FontStyle.Regular)
        myFont3.Dispose()
        ' New fonts and brushes are made on every paint, so they are disposed here each time.
        myFont.Dispose()
        mySolidBrush.Dispose()
        myPurpleBrush.Dispose()

    End Sub

End Class
