' Turns a staff birth date typed as an era letter plus an era-relative year, month and day into a
' calendar date, and writes the age in whole years into the staff age box when the button is
' clicked. A single click handler does all the work. Three separate If blocks are keyed on the
' leading letter M, T or S, and each adds its own fixed offset to the year digits. Inside each
' block, the positions of the slashes pick one of four layouts: a one- or two-digit year combined
' with a one- or two-digit month. Every layout then applies the same birthday-aware age rule.
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

#Region "生年月日からの年齢を自動算出する"
    ''' <summary>
    ''' The handler reads only txt生年月日スタッフ.Text and writes only txtスタッフ年齢.Text. Empty text, or a
    ''' leading letter other than M, T or S, matches no block and leaves the age box unchanged.
    ''' </summary>
    Private Sub btnサービス実施者年齢変換_Click(sender As System.Object, e As System.EventArgs) Handles btnサービス実施者年齢変換.Click


        ' A slash at character 3 means a one-digit year at character 2. Otherwise the year is read
        ' as characters 2-3, and the first slash is expected at character 4.
        If Strings.Left(txt生年月日スタッフ.Text, 1) = "M" Then
            If Strings.Mid(txt生年月日スタッフ.Text, 3, 1) = "/" Then
                ' A second slash at character 5 means a one-digit month at character 4, which gets
                ' a "0" prefix. Otherwise the month is read as characters 4-5.
                If Strings.Mid(txt生年月日スタッフ.Text, 5, 1) = "/" Then
                    ' Because + binds tighter than &, the year digits are added to the offset as
                    ' numbers before the pieces are joined. The resulting "yyyy/mm/dd" string is
                    ' then parsed by the implicit String-to-Date conversion. For example,
                    ' "M9/3/15" gives 9+1867=1876 and "1876/03/15". The day is always the last two
                    ' characters, so the text is expected to end in a two-digit day. A non-numeric
                    ' year, or a string that won't parse, throws out of the handler.
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1867 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 4, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    ' DateDiff with "yyyy" counts calendar-year boundaries crossed, not completed
                    ' years. If the birth month is later than the current month, the birthday has
                    ' not yet come this year, so one is subtracted.
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        ' When the current month is the same as or later than the birth month, the
                        ' boundary count is added back to the birth date to get this year's
                        ' birthday, and one is subtracted if that day is still after Today. For
                        ' example, born 1970/03/12 and checked on 2024/03/10: the count is 54,
                        ' 2024/03/12 is later than today, so the age is 53. On 2024/03/12 itself
                        ' the age is 54.
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    ' Two-digit month variant: "M9/11/05" becomes "1876/11/05", and the month
                    ' comparison uses Val("11").
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1867 & "/" & Mid(Me.txt生年月日スタッフ.Text, 4, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                End If
            Else
                ' With a two-digit year, a slash at character 6 marks a one-digit month at
                ' character 5. Otherwise the month is characters 5-6.
                If Mid(Me.txt生年月日スタッフ.Text, 6, 1) = "/" Then
                    ' For example, "M40/5/20" gives 40+1867=1907 and "1907/05/20".
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1867 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 5, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    ' For example, "M40/12/01" becomes "1907/12/01". The age rule is the same as
                    ' in the shorter layouts, with only the character positions shifted by one.
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1867 & "/" & Mid(Me.txt生年月日スタッフ.Text, 5, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                End If
            End If
        End If




        ' This is an independent If rather than an ElseIf. Since only one leading letter can
        ' match, at most one of the three blocks runs per click. It uses the same four layouts
        ' with offset 1911.
        If Strings.Left(txt生年月日スタッフ.Text, 1) = "T" Then
            If Strings.Mid(txt生年月日スタッフ.Text, 3, 1) = "/" Then
                If Strings.Mid(txt生年月日スタッフ.Text, 5, 1) = "/" Then
                    ' For example, "T5/4/10" gives 5+1911=1916 and "1916/04/10".
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1911 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 4, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1911 & "/" & Mid(Me.txt生年月日スタッフ.Text, 4, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                End If
            Else
                If Mid(Me.txt生年月日スタッフ.Text, 6, 1) = "/" Then
                    ' For example, "T12/7/30" gives 12+1911=1923, with the month read from
                    ' character 5 and padded to "07".
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1911 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 5, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1911 & "/" & Mid(Me.txt生年月日スタッフ.Text, 5, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If

                End If
            End If
        End If






        ' Third era block, with offset 1925. Its structure and age rule match the M and T blocks
        ' exactly, so any change to the parsing or the age rule has to be made in all twelve
        ' copies.
        If Strings.Left(txt生年月日スタッフ.Text, 1) = "S" Then
            If Strings.Mid(txt生年月日スタッフ.Text, 3, 1) = "/" Then
                If Strings.Mid(txt生年月日スタッフ.Text, 5, 1) = "/" Then
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1925 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 4, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 1)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 1)) + 1925 & "/" & Mid(Me.txt生年月日スタッフ.Text, 4, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 4, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                End If
            Else
                If Mid(Me.txt生年月日スタッフ.Text, 6, 1) = "/" Then
                    ' For example, "S45/3/12" gives 45+1925=1970 and "1970/03/12". Checked on
                    ' 2024/03/10, the month test passes, and the birthday check drops the count of
                    ' 54 to 53.
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1925 & "/0" & Mid(Me.txt生年月日スタッフ.Text, 5, 1) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 1)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                Else
                    ' For example, in "S63/10/08" character 6 is "1", not a slash, so the month is
                    ' characters 5-6 ("10") and the date is "1988/10/08". Checked in September
                    ' 2024, the month test applies directly: 36-1 = 35.
                    Dim 誕生日 As Date = CDbl(Mid(Me.txt生年月日スタッフ.Text, 2, 2)) + 1925 & "/" & Mid(Me.txt生年月日スタッフ.Text, 5, 2) & "/" & Strings.Right(Me.txt生年月日スタッフ.Text, 2)
                    If Month(Now()) < Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                    ElseIf Month(Now()) >= Val(Mid(Me.txt生年月日スタッフ.Text, 5, 2)) Then
                        If 誕生日.AddYears(CInt(DateDiff("yyyy", 誕生日, Now()))) > Today Then
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now()) - 1
                        Else
                            Me.txtスタッフ年齢.Text = DateDiff("yyyy", 誕生日, Now())
                        End If
                    End If
                End If
            End If
        End If

    End Sub
#End Region

End Class
