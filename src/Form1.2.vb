' Handles the registration form's pay-type radio buttons and three postal-code lookup buttons. The
' pay-type handlers make editable only the amount box that matches the checked pay type. Each
' lookup button first builds C:\Windows\temp\Zip.txt from temp1.csv if it is missing. It then
' scans that file for the entered postal code to fill an address box, and queries the ZIPJIS table
' of the Access database for the area code to prefill a phone box. All three lookups share the
' same Zip.txt, so whichever runs first creates it and the others only read it.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.IO
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing

Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hourly pay makes only the hourly rate box editable and disables the base-pay update button,
    ''' which daily pay also disables; only the monthly handler turns it on.
    ''' </summary>
    Private Sub rdo時給_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdo時給.CheckedChanged

        If rdo時給.Checked = True Then
            lbl日給.Enabled = False
            lbl基本月給.Enabled = False
            lbl時給.Enabled = True

            txt日給.Enabled = False
            txt月給.Enabled = False
            txt時給.Enabled = True

            cmd基本給の設定更新.Enabled = False

        End If

    End Sub

        ''' <summary>
        ''' Daily pay makes only the daily rate box editable.
        ''' </summary>
        Private Sub rdo日給_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdo日給.CheckedChanged

        If rdo日給.Checked = True Then
            lbl日給.Enabled = True
            lbl基本月給.Enabled = False
            lbl時給.Enabled = False

            txt日給.Enabled = True
            txt月給.Enabled = False
            txt時給.Enabled = False

            cmd基本給の設定更新.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Monthly pay is the only mode that enables the base-pay settings update button.
    ''' </summary>
    Private Sub rdo月給_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdo月給.CheckedChanged


        If rdo月給.Checked = True Then
            lbl日給.Enabled = False
            lbl基本月給.Enabled = True
            lbl時給.Enabled = False

            txt日給.Enabled = False
            txt月給.Enabled = True
            txt時給.Enabled = False

            cmd基本給の設定更新.Enabled = True

        End If
    End Sub


    Private Sub txt実施者氏名_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt実施者氏名.KeyDown
        ' Enter in the name box runs kanjiTokana1; any other key does nothing here.
        If e.KeyCode = Keys.Enter Then Call kanjiTokana1()
    End Sub

    '新しい郵便番号
    Private Sub btn郵便番号変換_Click(sender As System.Object, e As System.EventArgs) Handles btn郵便番号変換.Click

        Const DownloadFolder = "C:\Windows\temp\"
        ' The empty Then branch reuses an existing Zip.txt as it is, so temp1.csv is read only
        ' when Zip.txt is absent, and changes to the CSV take effect only after Zip.txt is
        ' deleted.
        If My.Computer.FileSystem.FileExists(DownloadFolder & "Zip.txt") = True Then
        Else


            '会社での一番新しい郵便番号のみがよめる。これまでのものは掲載されていない

            '一番新しいものはこれ

            'http://jusyo.jp/atena/

            Dim csvContents As String = File.ReadAllText(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))
            '行を数える
            Dim line_count As Integer = csvContents.Length - csvContents.Replace(vbCrLf, vbCr).Length


            ' line_count is the number of CRLF pairs, because replacing each pair with a single CR
            ' shortens the text by one per pair: "a", CRLF, "b" is 4 characters and becomes 3,
            ' giving 1. The array gets line_count + 1 slots, so a last record without a trailing
            ' CRLF still fits; with a trailing CRLF one slot stays Nothing.
            Dim ItemBuffer(line_count) As String
            Dim line_file As Integer = 0

            'この場合のコンマは半角
            Using FP As New FileIO.TextFieldParser(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))

                FP.TextFieldType = FileIO.FieldType.Delimited
                FP.SetDelimiters(",")

                Dim data() As String
                Dim lngCol As Integer
                Dim strField As String
                Dim Temp1 As String
                '行がなくなるまで繰り返し
                While Not FP.EndOfData
                    Try
                        'フィールドを読み込む
                        data = FP.ReadFields()

                        lngCol = 0

                        strField = ""

                        For Each Temp1 In data


                            ' Only columns 2, 7 and 8 are kept, giving lines of the form column 2,
                            ' one space, then columns 7 and 8 run together with no space between
                            ' them. The single space is what the lookup below splits on.
                            Select Case lngCol

                                Case 2

                                    '第1水準、第2水準以外の漢字は現れる
                                    strField = strField & Temp1 & " "
                                Case 7

                                    strField = strField & Temp1

                                Case 8


                                    ' Column 8 is dropped when it holds this placeholder phrase,
                                    ' leaving column 7 alone as the address.
                                    If Temp1 <> "以下に掲載がない場合" Then
                                        strField = strField & Temp1
                                    End If

                            End Select

                            lngCol = lngCol + 1

                        Next
                        ItemBuffer(line_file) = strField & vbCrLf

                        line_file += 1

                    Catch ex As Exception
                        ' A record that fails to parse is reported and skipped; line_file is not
                        ' advanced, so its slot stays Nothing.
                        MessageBox.Show("エラー:" & ex.Message)
                    End Try

                End While

            End Using

            ' Sorting orders the lines by their column-2 text. Nothing slots sort first, and Join
            ' turns them into empty strings, so they add no blank lines to Zip.txt.
            Array.Sort(ItemBuffer)
            Dim ss As String
            ss = Join(ItemBuffer, "")
            System.IO.File.WriteAllText(DownloadFolder & "Zip.txt", ss, System.Text.Encoding.GetEncoding("Shift_JIS"))

        End If

        Dim s As Char() = " ".ToCharArray()
        Dim v1 As String()
        Dim hyouji As String
        ' The file is read back in the Shift_JIS it was written in.
        Dim sr As New IO.StreamReader("C:\Windows\temp\" & "Zip.txt", System.Text.Encoding.GetEncoding("Shift_JIS"))
        Do While sr.Peek >= 0
            hyouji = sr.ReadLine
            v1 = hyouji.Split(s)



            ' Taking the left 3 and right 4 characters turns both "123-4567" and "1234567" into
            ' "1234567", which is compared with the first 7 characters of the line's key. The loop
            ' never stops early, so the last matching line wins. v1(1) holds only the text up to
            ' the next space, so a space inside columns 7 or 8 cuts the address there.
            If Strings.Left(txt郵便番号.Text, 3) & Strings.Right(txt郵便番号.Text, 4) = Strings.Left(v1(0), 7) Then
                txt所在地.Text = v1(1)

            End If

        Loop

        Dim myCnn As OleDbConnection
        'データベースに接続 
        myCnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '郵便番号データベースを読み込みSELECT
        Dim myAdapter As New OleDbDataAdapter("SELECT * FROM ZIPJIS WHERE YUBIN=?", myCnn)
        ' The raw entry, hyphen included, is passed as the YUBIN parameter, unlike the file match
        ' above, which drops the hyphen. Fill opens and closes the connection by itself.
        myAdapter.SelectCommand.Parameters.AddWithValue("?", txt郵便番号.Text)
        Dim myTable As New DataTable()
        'データアダプタを使ってデータセットから取得
        myAdapter.Fill(myTable)

        ' A code that no ZIPJIS row holds leaves the contact box as it is and says so. The area code
        ' is right-aligned to 5 characters: "045" becomes "  045", "0467" becomes " 0467", and
        ' "04992" is kept as it is. Any other length gives an empty string.
        If myTable.Rows.Count > 0 Then
            txt事業所連絡先.Text = IIf(Len(myTable(0).Item("SIGAI").ToString) = 5, myTable(0).Item("SIGAI").ToString, IIf(Len(myTable(0).Item("SIGAI").ToString) = 4, " " & myTable(0).Item("SIGAI").ToString, IIf(Len(myTable(0).Item("SIGAI").ToString) = 3, "  " & myTable(0).Item("SIGAI").ToString, "")))
        Else
            MsgBox("「郵便番号」に該当する市外局番がありません", vbOKOnly, "確認")
        End If

        ' The reader stays open through the database query and is closed only here.
        sr.Close()

    End Sub

    ''' <summary>
    ''' Builds and reads Zip.txt the same way as the office button, but uses the care-support
    ''' provider's postal code, address and contact boxes.
    ''' </summary>
    Private Sub btn介護支援事業者郵便番号変換_Click(sender As System.Object, e As System.EventArgs) Handles btn介護支援事業者郵便番号変換.Click

        Const DownloadFolder = "C:\Windows\temp\"
        If My.Computer.FileSystem.FileExists(DownloadFolder & "Zip.txt") = True Then
        Else


            '会社での一番新しい郵便番号のみがよめる。これまでのものは掲載されていない

            '一番新しいものはこれ

            'http://jusyo.jp/atena/

            Dim csvContents As String = File.ReadAllText(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))
            '行を数える
            Dim line_count As Integer = csvContents.Length - csvContents.Replace(vbCrLf, vbCr).Length


            Dim ItemBuffer(line_count) As String
            Dim line_file As Integer = 0

            'この場合のコンマは半角
            Using FP As New FileIO.TextFieldParser(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))

                FP.TextFieldType = FileIO.FieldType.Delimited
                FP.SetDelimiters(",")

                Dim data() As String
                Dim lngCol As Integer
                Dim strField As String
                Dim Temp1 As String
                '行がなくなるまで繰り返し
                While Not FP.EndOfData
                    Try
                        'フィールドを読み込む
                        data = FP.ReadFields()

                        lngCol = 0

                        strField = ""

                        For Each Temp1 In data


                            Select Case lngCol

                                Case 2

                                    '第1水準、第2水準以外の漢字は現れる
                                    strField = strField & Temp1 & " "
                                Case 7

                                    strField = strField & Temp1

                                Case 8


                                    If Temp1 <> "以下に掲載がない場合" Then
                                        strField = strField & Temp1
                                    End If

                            End Select

                            lngCol = lngCol + 1

                        Next
                        ItemBuffer(line_file) = strField & vbCrLf

                        line_file += 1

                    Catch ex As Exception
                        MessageBox.Show("エラー:" & ex.Message)
                    End Try

                End While

            End Using

            Array.Sort(ItemBuffer)
            Dim ss As String
            ss = Join(ItemBuffer, "")
            System.IO.File.WriteAllText(DownloadFolder & "Zip.txt", ss, System.Text.Encoding.GetEncoding("Shift_JIS"))

        End If

        Dim s As Char() = " ".ToCharArray()
        Dim v1 As String()
        Dim hyouji As String
        Dim sr As New IO.StreamReader("C:\Windows\temp\" & "Zip.txt", System.Text.Encoding.GetEncoding("Shift_JIS"))
        Do While sr.Peek >= 0
            hyouji = sr.ReadLine
            v1 = hyouji.Split(s)



            ' Matches the care-support provider's code in the same 3 + 4 character form as the
            ' office lookup.
            If Strings.Left(txt介護支援事業者郵便番号.Text, 3) & Strings.Right(txt介護支援事業者郵便番号.Text, 4) = Strings.Left(v1(0), 7) Then
                txt介護支援事業者住所.Text = v1(1)

            End If

        Loop

        Dim myCnn As OleDbConnection
        'データベースに接続 
        myCnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '郵便番号データベースを読み込みSELECT
        Dim myAdapter As New OleDbDataAdapter("SELECT * FROM ZIPJIS WHERE YUBIN=?", myCnn)
        ' As with the office lookup, the parameter is the entry as typed, hyphen included.
        myAdapter.SelectCommand.Parameters.AddWithValue("?", txt介護支援事業者郵便番号.Text)
        Dim myTable As New DataTable()
        'データアダプタを使ってデータセットから取得
        myAdapter.Fill(myTable)

        If myTable.Rows.Count > 0 Then
            ' Pads the area code to 5 characters exactly as the office contact box does; a code of
            ' any other length leaves the box empty.
            txt介護支援事業者連絡先.Text = IIf(Len(myTable(0).Item("SIGAI").ToString) = 5, myTable(0).Item("SIGAI").ToString, IIf(Len(myTable(0).Item("SIGAI").ToString) = 4, " " & myTable(0).Item("SIGAI").ToString, IIf(Len(myTable(0).Item("SIGAI").ToString) = 3, "  " & myTable(0).Item("SIGAI").ToString, "")))
        Else
            MsgBox("「郵便番号」に該当する市外局番がありません", vbOKOnly, "確認")
        End If

        sr.Close()

    End Sub

    ''' <summary>
    ''' Repeats the Zip.txt build and address lookup for the service provider. The area code is
    ''' written in another format, and the fax and mobile boxes are also prefilled.
    ''' </summary>
    Private Sub btnサービス実施者郵便番号変換_Click(sender As System.Object, e As System.EventArgs) Handles btnサービス実施者郵便番号変換.Click

        Const DownloadFolder = "C:\Windows\temp\"
        If My.Computer.FileSystem.FileExists(DownloadFolder & "Zip.txt") = True Then
        Else


            '会社での一番新しい郵便番号のみがよめる。これまでのものは掲載されていない

            '一番新しいものはこれ

            'http://jusyo.jp/atena/

            Dim csvContents As String = File.ReadAllText(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))
            '行を数える
            Dim line_count As Integer = csvContents.Length - csvContents.Replace(vbCrLf, vbCr).Length


            Dim ItemBuffer(line_count) As String
            Dim line_file As Integer = 0

            'この場合のコンマは半角
            Using FP As New FileIO.TextFieldParser(DownloadFolder & "temp1.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))

                FP.TextFieldType = FileIO.FieldType.Delimited
                FP.SetDelimiters(",")

                Dim data() As String
                Dim lngCol As Integer
                Dim strField As String
                Dim Temp1 As String
                '行がなくなるまで繰り返し
                While Not FP.EndOfData
                    Try
                        'フィールドを読み込む
                        data = FP.ReadFields()

                        lngCol = 0

                        strField = ""

                        For Each Temp1 In data


                            Select Case lngCol

                                Case 2

                                    '第1水準、第2水準以外の漢字は現れる
                                    strField = strField & Temp1 & " "
                                Case 7

                                    strField = strField & Temp1

                                Case 8


                                    If Temp1 <> "以下に掲載がない場合" Then
                                        strField = strField & Temp1
                                    End If

                            End Select

                            lngCol = lngCol + 1

                        Next
                        ItemBuffer(line_file) = strField & vbCrLf

                        line_file += 1

                    Catch ex As Exception
                        MessageBox.Show("エラー:" & ex.Message)
                    End Try

                End While

            End Using

            Array.Sort(ItemBuffer)
            Dim ss As String
            ss = Join(ItemBuffer, "")
            System.IO.File.WriteAllText(DownloadFolder & "Zip.txt", ss, System.Text.Encoding.GetEncoding("Shift_JIS"))

        End If

        Dim s As Char() = " ".ToCharArray()
        Dim v1 As String()
        Dim hyouji As String
        Dim sr As New IO.StreamReader("C:\Windows\temp\" & "Zip.txt", System.Text.Encoding.GetEncoding("Shift_JIS"))
        Do While sr.Peek >= 0
            hyouji = sr.ReadLine
            v1 = hyouji.Split(s)



            ' Only the address box is filled from Zip.txt; the phone boxes come from the database
            ' query below.
            If Strings.Left(txt実施者郵便番号.Text, 3) & Strings.Right(txt実施者郵便番号.Text, 4) = Strings.Left(v1(0), 7) Then
                txt実施者住所.Text = v1(1)

            End If

        Loop

        Dim myCnn As OleDbConnection
        'データベースに接続 
        myCnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '郵便番号データベースを読み込みSELECT
        Dim myAdapter As New OleDbDataAdapter("SELECT * FROM ZIPJIS WHERE YUBIN=?", myCnn)
        myAdapter.SelectCommand.Parameters.AddWithValue("?", txt実施者郵便番号.Text)
        Dim myTable As New DataTable()
        'データアダプタを使ってデータセットから取得
        myAdapter.Fill(myTable)

        If myTable.Rows.Count > 0 Then
            ' Here the area code is wrapped rather than padded: "045" becomes "(045)-". The same
            ' text goes into both the phone and fax boxes so the rest of each number can be typed
            ' after the hyphen.
            txt実施者連絡先.Text = "(" & myTable(0).Item("SIGAI").ToString & ")-"

            txtFAX.Text = "(" & myTable(0).Item("SIGAI").ToString & ")-"
        Else
            MsgBox("「郵便番号」に該当する市外局番がありません", vbOKOnly, "確認")
        End If
        ' The mobile number box is set to "090" whether or not an area code was found.
        txt携帯電話番号.Text = "090"

        sr.Close()

    End Sub


End Class
