' 代替: Microsoft.VisualBasic.Compatibility.VB6 (Visual Basic 6.0 互換ライブラリ) の代わり。
' Support.Format だけを持ち、Visual Basic の Format に渡す。Support はモジュールなので
' VB6.Support.Format、Support.Format、VB6.Format のどれでも呼べる。

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Public Function Format(Expression As Object, Optional Style As String = "", Optional DayOfWeek As FirstDayOfWeek = FirstDayOfWeek.Sunday, Optional WeekOfYear As FirstWeekOfYear = FirstWeekOfYear.Jan1) As String
            Return Strings.Format(Expression, Style)
        End Function
    End Module

End Namespace
