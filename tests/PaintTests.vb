Imports System.Drawing
Imports PayrollAccountingTrial
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' 図形の下の見出し: ShapeContainer は覆っているパネルの Paint が描く見出しを隠さない。
''' </summary>
<TestFixture>
Public Class PaintTests
    Inherits FormTest

    <Test>
    Public Sub 給与データ入力の見出しは図形の下から見える()
        ' 実施年月 is set to December of Nencho.年 before the procedures form opens 給与データ入力.
        Dim 画面 = Global.PayrollAccountingTrial.My.MyProject.Forms
        画面.登録.cbo実施年月.Text = Nencho.年 & ".12"
        画面.年末調整の事務手順.Show()
        Pump()
        Nencho.Click(画面.年末調整の事務手順.pnl給与データ入力)
        Pump(300)
        ' Panel1 の Paint は紫の見出しを (8, 21) に描く。その上を覆う ShapeContainer を絵にして見る
        Dim 図形 = OpenForm(Of 給与データ入力)().Panel1.Controls.OfType(Of ShapeContainer)().Single()
        Using bmp As New Bitmap(図形.Width, 図形.Height)
            図形.DrawToBitmap(bmp, New Rectangle(0, 0, 図形.Width, 図形.Height))
            ' The scan covers the top-left 300 × 60 pixels, so the container must be at least that
            ' large or GetPixel throws. Colours are compared by ToArgb because Color equality also
            ' compares names.
            Dim 紫 = From x In Enumerable.Range(0, 300), y In Enumerable.Range(0, 60)
                    Where bmp.GetPixel(x, y).ToArgb() = Color.Purple.ToArgb()
            Assert.That(紫.Any(), [Is].True)
        End Using
    End Sub
End Class
