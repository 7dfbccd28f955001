Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd保護 As System.Windows.Forms.Button

    Private helpFileName As String

    ''' <summary>
    ''' オブジェクトの破棄を行う関数
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, _
                                           Optional ByVal force As Boolean = False)

        Dim iRet As Integer
        Dim iRc As Integer

        If objCom Is Nothing Then
            Return
        End If
        Try
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                If force Then
                    ' force drops the whole count at once; otherwise only one reference is
                    ' released.
                    iRet = System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    iRc = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' Runs even when release throws, so the caller's ByRef variable is always cleared
            ' while the exception still propagates.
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
            If Not objCom Is Nothing AndAlso _
                System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                C = 1
            Else
                C = 0
            End If
            If C <> 0 Then
                ' Each ReleaseComObject call drops the wrapper count by one, so looping until zero
                ' frees it fully; the empty Catch hides failures.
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
    Private Sub cmd保護_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The caption must match exactly, including the full-width space.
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
            ' Any exception from ShowHelp is reported as a missing file.
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

End Class
