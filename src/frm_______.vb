' Form that paints an era-year heading on Panel1, opens the 管理者パスワード form from its protection
' button, shows a help file, and offers two helpers for releasing COM objects. The heading's year
' comes from characters 2–3 of 登録.cbo実施年月 and the current month. On closing, it opens 年末調整の事務手順
' unless the opener set 給与計算関連から to True first.
Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd保護 As System.Windows.Forms.Button

    Private helpFileName As String

    ''' <summary>給与計算関連から開いたとき True: 閉じても年末調整の事務手順は開かない</summary>
    Friend 給与計算関連から As Boolean

    ''' <summary>
    ''' オブジェクトの破棄を行う関数
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, _
                                           Optional ByVal force As Boolean = False)

        Dim iRet As Integer
        Dim iRc As Integer

        ' Nothing is returned early, so only a live reference is released.
        If objCom Is Nothing Then
            Return
        End If
        Try
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                ' force drops every runtime-callable-wrapper reference at once; otherwise the
                ' count falls by one.
                If force Then
                    iRet = System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    iRc = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' Runs even if the release throws, so the caller's ByRef variable is always cleared.
            objCom = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 読み込んだオブジェクトを解放する関数
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            Dim I As New Integer
            Dim C As New Integer
            ' C is 1 only for a non-Nothing COM object; the loop then calls ReleaseComObject until
            ' the reference count reaches 0, and any exception is swallowed.
            If Not objCom Is Nothing AndAlso _
                System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                C = 1
            Else
                C = 0
            End If
            If C <> 0 Then
                Do
                    I = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop While I > 0
            End If
        Catch
        Finally
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' cmd保護_Click メソッド
    ''' </summary>
    Private Sub cmd保護_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保護.Click

        ' The compared text contains a full-width space; any other caption is reset to it instead
        ' of opening the password form.
        If cmd保護.Text = "保　護" Then                 ' 保護中?

            管理者パスワード.Show()                 ' LOCK中

        Else
            cmd保護.Text = "保　護"

        End If

    End Sub

    ''' <summary>
    ''' ヘルプメニュー
    ''' </summary>
    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdヘルプ.Click
        Try
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            ' Any failure from ShowHelp, not only a missing file, shows this message.
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

    Private SW As Boolean

    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim fnt1 As New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim brs As New System.Drawing.SolidBrush(System.Drawing.Color.Purple)
        Dim brs2 As New System.Drawing.SolidBrush(Color.Silver)
        Dim 年号 As String

        If Month(Now) = 11 Or Month(Now) = 12 Then
            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label241.Text
        End If
        ' Month 6 also matches the next test, which overwrites the value, so the year is reduced
        ' by 1 only in months 1–5: with characters "30" in March, the heading uses 29.
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & Label241.Text
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            年号 = "平成" & Mid(登録.cbo実施年月.Text, 2, 2) & Label241.Text
        End If

        ' The silver copy is drawn 4 pixels right and down first, so the purple text on top has a
        ' shadow.
        e.Graphics.DrawString(年号, fnt1, brs2, 12, 25)
        e.Graphics.DrawString(年号, fnt1, brs, 8, 21)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        ' SW is set just before the test, so 作成 runs on every repaint of Panel1.
        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If

    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        ' The follow-up form is shown after Close, so it appears whether or not this form was
        ' modal.
        If Not 給与計算関連から Then 年末調整の事務手順.Show()
    End Sub

End Class
