''' <summary>
''' 登録画面の勤務時間帯2の開始・終了を一覧から選ぶ。
''' </summary>
Public Class WorkingTimeTable1
    Inherits WorkingTimeTable

    ''' <summary>
    ''' Sets the slot to 2, so OK writes txt勤務時間帯開始2 and txt勤務時間帯終了2.
    ''' </summary>
    Public Sub New()
        番号 = 2
    End Sub
End Class
