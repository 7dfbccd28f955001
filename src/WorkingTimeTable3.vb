''' <summary>
''' 登録画面の勤務時間帯4の開始・終了を一覧から選ぶ。
''' </summary>
Public Class WorkingTimeTable3
    Inherits WorkingTimeTable

    ''' <summary>
    ''' Sets the slot to 4, so OK writes txt勤務時間帯開始4 and txt勤務時間帯終了4.
    ''' </summary>
    Public Sub New()
        番号 = 4
    End Sub
End Class
