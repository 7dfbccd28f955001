''' <summary>
''' 登録画面の勤務時間帯3の開始・終了を一覧から選ぶ。
''' </summary>
Public Class WorkingTimeTable2
    Inherits WorkingTimeTable

    ''' <summary>
    ''' Sets the slot to 3, so OK writes txt勤務時間帯開始3 and txt勤務時間帯終了3.
    ''' </summary>
    Public Sub New()
        番号 = 3
    End Sub
End Class
