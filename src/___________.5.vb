' Stores the spouse special deduction sheet for up to five slots, each slot being one row on the
' form. The register handler reads a join of the deduction table with the staff table, and the row
' count of that join decides the path. With no joined rows, rows are added through the typed
' DataSet and its TableAdapter. With joined rows, parameterized OleDb UPDATE commands run against
' the same database file. The checklist button only opens another form.
Imports System.Data.OleDb

Partial Public Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The numeric suffix 1 to 5 on each TextBox marks its slot, and the declaration order does not
    ''' matter. The handler below gathers the boxes into arrays, so suffix n sits at index n-1.
    ''' </summary>
    Friend WithEvents txt控除対象者の配偶者の有無5 As System.Windows.Forms.TextBox
    Friend WithEvents txt控除対象者の配偶者の有無1 As System.Windows.Forms.TextBox
    Friend WithEvents txt控除対象者の配偶者の有無3 As System.Windows.Forms.TextBox
    Friend WithEvents txt控除対象者の配偶者の有無4 As System.Windows.Forms.TextBox
    Friend WithEvents txt控除対象者の配偶者の有無2 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者の特別控除額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者の特別控除額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者の特別控除額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者の特別控除額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者の特別控除額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計所得金額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計所得金額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計所得金額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計所得金額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計所得金額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得所得金額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得収入1 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得所得金額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得所得金額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得収入3 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得必要経費4 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得必要経費1 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得収入5 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得必要経費2 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得必要経費3 As System.Windows.Forms.TextBox
    Friend WithEvents txt他所得収入4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Saves all five slots at once. If the joined query returns no rows, the named slots are
    ''' inserted with WoID 1 to 5. Otherwise five UPDATE statements run.
    ''' </summary>
    Private Sub cmd登録_Click(sender As Object, e As EventArgs) Handles cmd登録.Click
        ' Fill opens and closes this connection itself when it is closed, so no Open call is
        ' needed before the query.
        Dim connection As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Only the row count of this join is used. Deduction rows whose WoID has no matching staff
        ' 整理番号 are not counted, so such rows alone still lead to the insert branch.
        Dim dataadapter1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.氏名, 配偶者特別控除申告書.* FROM 配偶者特別控除申告書 INNER JOIN サービス実施者 ON 配偶者特別控除申告書.WoID = サービス実施者.整理番号;", connection)
        Dim dt As DataTable = New DataTable()
        dataadapter1.Fill(dt)

        ' Every array holds the same five slots in order, so one index i reads every field of slot
        ' i+1.
        Dim 氏名テキストBox() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5}
        Dim 配偶者氏名テキストBox() As TextBox = {txt配偶者氏名1, txt配偶者氏名2, txt配偶者氏名3, txt配偶者氏名4, txt配偶者氏名5}
        Dim 給与所得収入金額テキストBox() As TextBox = {txt給与所得収入1, txt給与所得収入2, txt給与所得収入3, txt給与所得収入4, txt給与所得収入5}
        Dim 給与所得必要経費等テキストBox() As TextBox = {txt給与所得必要経費1, txt給与所得必要経費2, txt給与所得必要経費3, txt給与所得必要経費4, txt給与所得必要経費5}
        Dim 給与所得所得金額テキストBox() As TextBox = {txt給与所得所得金額1, txt給与所得所得金額2, txt給与所得所得金額3, txt給与所得所得金額4, txt給与所得所得金額5}
        Dim 事業所得収入金額テキストBox() As TextBox = {txt事業所得収入1, txt事業所得収入2, txt事業所得収入3, txt事業所得収入4, txt事業所得収入5}
        Dim 事業所得必要経費等テキストBox() As TextBox = {txt事業所得必要経費1, txt事業所得必要経費2, txt事業所得必要経費3, txt事業所得必要経費4, txt事業所得必要経費5}
        Dim 事業所得所得金額テキストBox() As TextBox = {txt事業所得所得金額1, txt事業所得所得金額2, txt事業所得所得金額3, txt事業所得所得金額4, txt事業所得所得金額5}
        Dim 雑所得収入金額テキストBox() As TextBox = {txt雑所得収入1, txt雑所得収入2, txt雑所得収入3, txt雑所得収入4, txt雑所得収入5}
        Dim 雑所得必要経費等テキストBox() As TextBox = {txt雑所得必要経費1, txt雑所得必要経費2, txt雑所得必要経費3, txt雑所得必要経費4, txt雑所得必要経費5}
        Dim 雑所得所得金額テキストBox() As TextBox = {txt雑所得所得金額1, txt雑所得所得金額2, txt雑所得所得金額3, txt雑所得所得金額4, txt雑所得所得金額5}
        Dim 配当所得収入金額テキストBox() As TextBox = {txt配当所得収入1, txt配当所得収入2, txt配当所得収入3, txt配当所得収入4, txt配当所得収入5}
        Dim 配当所得必要経費等テキストBox() As TextBox = {txt配当所得必要経費1, txt配当所得必要経費2, txt配当所得必要経費3, txt配当所得必要経費4, txt配当所得必要経費5}
        Dim 配当所得所得金額テキストBox() As TextBox = {txt配当所得所得金額1, txt配当所得所得金額2, txt配当所得所得金額3, txt配当所得所得金額4, txt配当所得所得金額5}
        Dim 不動産所得収入金額テキストBox() As TextBox = {txt不動産所得収入1, txt不動産所得収入2, txt不動産所得収入3, txt不動産所得収入4, txt不動産所得収入5}
        Dim 不動産所得必要経費等テキストBox() As TextBox = {txt不動産所得必要経費1, txt不動産所得必要経費2, txt不動産所得必要経費3, txt不動産所得必要経費4, txt不動産所得必要経費5}
        Dim 不動産所得所得金額テキストBox() As TextBox = {txt不動産所得所得金額1, txt不動産所得所得金額2, txt不動産所得所得金額3, txt不動産所得所得金額4, txt不動産所得所得金額5}
        Dim 退職所得収入金額テキストBox() As TextBox = {txt退職所得収入1, txt退職所得収入2, txt退職所得収入3, txt退職所得収入4, txt退職所得収入5}
        Dim 退職所得必要経費等テキストBox() As TextBox = {txt退職所得必要経費1, txt退職所得必要経費2, txt退職所得必要経費3, txt退職所得必要経費4, txt退職所得必要経費5}
        Dim 退職所得所得金額テキストBox() As TextBox = {txt退職所得所得金額1, txt退職所得所得金額2, txt退職所得所得金額3, txt退職所得所得金額4, txt退職所得所得金額5}
        Dim 上記以外の所得収入金額テキストBox() As TextBox = {txt他所得収入1, txt他所得収入2, txt他所得収入3, txt他所得収入4, txt他所得収入5}
        Dim 上記以外の所得必要経費等テキストBox() As TextBox = {txt他所得必要経費1, txt他所得必要経費2, txt他所得必要経費3, txt他所得必要経費4, txt他所得必要経費5}
        Dim 上記以外の所得所得金額テキストBox() As TextBox = {txt他所得所得金額1, txt他所得所得金額2, txt他所得所得金額3, txt他所得所得金額4, txt他所得所得金額5}
        Dim 合計所得金額テキストBox() As TextBox = {txt合計所得金額1, txt合計所得金額2, txt合計所得金額3, txt合計所得金額4, txt合計所得金額5}
        Dim 配偶者特別控除額テキストBox() As TextBox = {txt配偶者の特別控除額1, txt配偶者の特別控除額2, txt配偶者の特別控除額3, txt配偶者の特別控除額4, txt配偶者の特別控除額5}
        Dim 控除対象者の配偶者の有無テキストBox() As TextBox = {txt控除対象者の配偶者の有無1, txt控除対象者の配偶者の有無2, txt控除対象者の配偶者の有無3, txt控除対象者の配偶者の有無4, txt控除対象者の配偶者の有無5}

        ' For example, an empty join result with names typed in slots 1 and 2 takes this branch.
        ' Any joined row at all sends every save to the update branch.
        If dt.Rows.Count = 0 Then
            Dim myrow As 給与計算体験版DBDataSet.配偶者特別控除申告書Row
            ' MsgBox returns the clicked button, so any answer other than Yes leaves the branch
            ' without writing anything.
            Dim Result As Integer = MsgBox("新規レコードとして登録します。", vbYesNo, "新規登録")
            If Result = vbYes Then
                Try
                    ' The loop writes the slots that hold an employee's name.
                    For i = 0 To 4
                        ' Filled slots must be contiguous from slot 1. With names in slots 1, 2
                        ' and 4, only WoID 1 and 2 are added, and slot 4 is skipped because the
                        ' loop stops at the blank slot 3.
                        If 氏名テキストBox(i).Text = "" Then Exit For
                        ' New…Row builds a detached row with the table's columns. It reaches the
                        ' database only after Add…Row attaches it and Update pushes the pending
                        ' insert.
                        myrow = 給与計算体験版DBDataSet.配偶者特別控除申告書.New配偶者特別控除申告書Row
                        ' WoID is taken from the slot position, not from any value on screen, so
                        ' slot 3 is always stored as WoID 3.
                        myrow.WoID = i + 1
                        myrow.配偶者氏名 = 配偶者氏名テキストBox(i).Text
                        ' Text is assigned straight to the typed column. If a value cannot be
                        ' converted to that column's type, the exception goes to the Catch below.
                        myrow.給与所得収入金額 = 給与所得収入金額テキストBox(i).Text
                        myrow.給与所得必要経費等 = 給与所得必要経費等テキストBox(i).Text
                        myrow.給与所得所得金額 = 給与所得所得金額テキストBox(i).Text
                        myrow.事業所得収入金額 = 事業所得収入金額テキストBox(i).Text
                        myrow.事業所得必要経費等 = 事業所得必要経費等テキストBox(i).Text
                        myrow.事業所得所得金額 = 事業所得所得金額テキストBox(i).Text
                        myrow.雑所得収入金額 = 雑所得収入金額テキストBox(i).Text
                        myrow.雑所得必要経費等 = 雑所得必要経費等テキストBox(i).Text
                        myrow.雑所得所得金額 = 雑所得所得金額テキストBox(i).Text
                        myrow.配当所得収入金額 = 配当所得収入金額テキストBox(i).Text
                        myrow.配当所得必要経費等 = 配当所得必要経費等テキストBox(i).Text
                        myrow.配当所得所得金額 = 配当所得所得金額テキストBox(i).Text
                        myrow.不動産所得収入金額 = 不動産所得収入金額テキストBox(i).Text
                        myrow.不動産所得必要経費等 = 不動産所得必要経費等テキストBox(i).Text
                        myrow.不動産所得所得金額 = 不動産所得所得金額テキストBox(i).Text
                        myrow.退職所得収入金額 = 退職所得収入金額テキストBox(i).Text
                        myrow.退職所得必要経費等 = 退職所得必要経費等テキストBox(i).Text
                        myrow.退職所得所得金額 = 退職所得所得金額テキストBox(i).Text
                        myrow.上記以外の所得収入金額 = 上記以外の所得収入金額テキストBox(i).Text
                        myrow.上記以外の所得必要経費等 = 上記以外の所得必要経費等テキストBox(i).Text
                        myrow.上記以外の所得所得金額 = 上記以外の所得所得金額テキストBox(i).Text
                        myrow.合計所得金額 = 合計所得金額テキストBox(i).Text
                        myrow.配偶者特別控除額 = 配偶者特別控除額テキストBox(i).Text
                        ' Update runs once per slot, so each row is committed before the next one
                        ' is built. If slot 3 throws, slots 1 and 2 are already saved when the
                        ' message appears.
                        myrow.控除対象者の配偶者の有無 = 控除対象者の配偶者の有無テキストBox(i).Text
                        給与計算体験版DBDataSet.配偶者特別控除申告書.Add配偶者特別控除申告書Row(myrow)
                        配偶者特別控除申告書TableAdapter.Update(Me.給与計算体験版DBDataSet.配偶者特別控除申告書)
                    Next i
                Catch ex As Exception
                    ' The dialog caption is the form's own Text, and Exit Sub skips every
                    ' remaining slot.
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, Text)
                    Exit Sub
                End Try
            End If
        Else
            Dim Result As Integer = MsgBox("データを更新します。", vbYesNo, "更新")
            Select Case Result
                Case vbYes
                    ' The order of this jagged array must match the order of the SET columns
                    ' below. OleDb binds "?" placeholders by position, not by name, so swapping
                    ' two entries would write each value into the other's column.
                    Dim 更新項目テキストBox As TextBox()() = {配偶者氏名テキストBox, 給与所得収入金額テキストBox, 給与所得必要経費等テキストBox, 給与所得所得金額テキストBox, _
                        事業所得収入金額テキストBox, 事業所得必要経費等テキストBox, 事業所得所得金額テキストBox, _
                        雑所得収入金額テキストBox, 雑所得必要経費等テキストBox, 雑所得所得金額テキストBox, _
                        配当所得収入金額テキストBox, 配当所得必要経費等テキストBox, 配当所得所得金額テキストBox, _
                        不動産所得収入金額テキストBox, 不動産所得必要経費等テキストBox, 不動産所得所得金額テキストBox, _
                        退職所得収入金額テキストBox, 退職所得必要経費等テキストBox, 退職所得所得金額テキストBox, _
                        上記以外の所得収入金額テキストBox, 上記以外の所得必要経費等テキストBox, 上記以外の所得所得金額テキストBox, _
                        合計所得金額テキストBox, 配偶者特別控除額テキストBox, 控除対象者の配偶者の有無テキストBox}
                    ' This separate connection is opened explicitly because ExecuteNonQuery needs
                    ' an open connection, unlike Fill.
                    Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                    Try
                        ' One command object serves all five slots. Its text is reassigned on each
                        ' pass, and only the parameter values change.
                        Dim cms As OleDbCommand = cn.CreateCommand
                        cn.Open()
                        For i = 0 To 4
                            ' The statement has 26 placeholders: 25 columns followed by the WoID
                            ' key.
                            cms.CommandText = "UPDATE 配偶者特別控除申告書 SET 配偶者氏名 = ?" _
                                & ", 給与所得収入金額 = ?" _
                                & ", 給与所得必要経費等 = ?" _
                                & ", 給与所得所得金額 = ?" _
                                & ", 事業所得収入金額 = ?" _
                                & ", 事業所得必要経費等 = ?" _
                                & ", 事業所得所得金額 = ?" _
                                & ", 雑所得収入金額 = ?" _
                                & ", 雑所得必要経費等 = ?" _
                                & ", 雑所得所得金額 = ?" _
                                & ", 配当所得収入金額 = ?" _
                                & ", 配当所得必要経費等 = ?" _
                                & ", 配当所得所得金額 = ?" _
                                & ", 不動産所得収入金額 = ?" _
                                & ", 不動産所得必要経費等 = ?" _
                                & ", 不動産所得所得金額 = ?" _
                                & ", 退職所得収入金額 = ?" _
                                & ", 退職所得必要経費等 = ?" _
                                & ", 退職所得所得金額 = ?" _
                                & ", 上記以外の所得収入金額 = ?" _
                                & ", 上記以外の所得必要経費等 = ?" _
                                & ", 上記以外の所得所得金額 = ?" _
                                & ", 合計所得金額 = ?" _
                                & ", 配偶者特別控除額 = ?" _
                                & ", 控除対象者の配偶者の有無 = ?" _
                                & " WHERE WoID = ?"
                            ' Without Clear, the second slot would carry 52 parameters, because
                            ' the first slot's 26 would still be in the collection.
                            cms.Parameters.Clear()
                            For Each 項目テキストBox As TextBox() In 更新項目テキストBox
                                ' Each pass adds 25 string values, one for each array in the order
                                ' above, all taken from slot i.
                                cms.Parameters.AddWithValue("?", 項目テキストBox(i).Text)
                            Next
                            ' Slot i is saved under WoID i+1, as the insert does. ExecuteNonQuery
                            ' raises no error when no row matches, and the affected count is not
                            ' checked.
                            cms.Parameters.AddWithValue("?", i + 1)
                            ' The updates run without a transaction. If a later slot throws, the
                            ' slots already executed stay changed.
                            cms.ExecuteNonQuery()
                        Next i
                    Catch ex As Exception
                        ' The failure message puts two blank lines between the fixed text and the
                        ' exception message.
                        MsgBox("更新が失敗しました" & ControlChars.CrLf & ControlChars.CrLf & ex.Message)
                    Finally
                        ' Dispose closes the connection whether the loop finishes or throws. cn is
                        ' assigned before the Try, so it is not Nothing at this point.
                        If cn IsNot Nothing Then cn.Dispose()
                    End Try
                ' Choosing No leaves the data unchanged, and nothing else happens.
                Case vbNo
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Show opens the checklist form's default instance modelessly, so this form stays usable while
    ''' the checklist is open.
    ''' </summary>
    Private Sub cmdチェックリスト_Click(sender As Object, e As EventArgs) Handles cmdチェックリスト.Click
        配偶者特別控除チェックリスト.Show()
    End Sub

End Class
