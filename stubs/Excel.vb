' 代替: Microsoft.Office.Interop.Excel (Excel 本体と COM) の代わり。プログラムが呼ぶメンバーだけを持つ。
' セルの値を覚え、SaveAs は与えられたパスへセルを 1 行 1 セル (番地、タブ、値) の平文で書く。
' Workbooks.Open は空のブック (シート 1 枚) を返す (ここには .xltx のテンプレートを読む Excel が無い)。
' GetPhonetic は受け取った文字列をそのまま返す。罫線・書式・印刷範囲は覚えるだけ。
' 末尾の Marshal は、COM の無いここで System.Runtime.InteropServices.Marshal の COM 解放を代わりに受ける
' (Excel の代わりのオブジェクトは COM オブジェクトではないので、解放するものが無い)。
Imports System.IO

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlPasteType
        xlPasteFormats = -4122
    End Enum

    Public Enum XlPasteSpecialOperation
        xlPasteSpecialOperationNone = -4142
    End Enum

    Public Enum XlBordersIndex
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
        xlInsideVertical = 11
        xlInsideHorizontal = 12
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    Public Enum XlBorderWeight
        xlHairline = 1
        xlThin = 2
    End Enum

    Public Enum XlColorIndex
        xlColorIndexAutomatic = -4105
    End Enum

    Public Enum XlReferenceStyle
        xlA1 = 1
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As Workbooks
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public Property CutCopyMode As Object

        Public Sub New()
            Workbooks = New Workbooks()
        End Sub

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.最後のブック()
            End Get
        End Property

        'ふりがなを返す (ここでは受け取った文字列のまま)
        Public Function GetPhonetic(Optional Text As Object = Nothing) As String
            Return CStr(Text)
        End Function

        ''' <summary>
        ''' Quit does nothing here, while Excel's Quit ends the application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _books As New List(Of Workbook)

        ''' <summary>
        ''' Filename is never read or checked, so a missing file still gives an empty book here,
        ''' whereas Excel raises an error.
        ''' </summary>
        Public Function Open(Filename As String) As Workbook
            Dim book As New Workbook(Me)
            _books.Add(book)
            Return book
        End Function

        Friend Function 最後のブック() As Workbook
            If _books.Count = 0 Then Return Nothing
            Return _books(_books.Count - 1)
        End Function

        Friend Sub 閉じる(book As Workbook)
            _books.Remove(book)
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Private _path As String

        Public ReadOnly Property Worksheets As Sheets

        Friend Sub New(owner As Workbooks)
            _owner = owner
            Worksheets = New Sheets()
        End Sub

        'セルを平文 (番地、タブ、値) で書く
        Public Sub SaveAs(Optional Filename As Object = Nothing)
            ' Windows のパスの区切り \ は、ここのパスの区切りとして扱う
            _path = CStr(Filename).Replace("\"c, Path.DirectorySeparatorChar)
            Dim lines As New List(Of String)
            For Each sheet In Worksheets.シート
                For Each cell In sheet.値.OrderBy(Function(kv) kv.Key.Item1).ThenBy(Function(kv) kv.Key.Item2)
                    lines.Add(番地(cell.Key.Item1, cell.Key.Item2) & vbTab & Convert.ToString(cell.Value))
                Next
            Next
            File.WriteAllLines(_path, lines)
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) AndAlso _path IsNot Nothing Then SaveAs(_path)
            _owner.閉じる(Me)
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly シート As New List(Of Worksheet) From {New Worksheet()}

        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                ' Only a number works as the index here; Excel also accepts a sheet name, which
                ' CInt would reject.
                Return シート(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        '(行, 列) ごとのセルの値
        Friend ReadOnly 値 As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public ReadOnly Property PageSetup As New PageSetup

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, 1048576, 16384)
            End Get
        End Property

        '"B8:O8" のような番地、または 2 つのセルの間
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim a = 範囲(Cell1)
                Dim b = If(Cell2 Is Nothing, a, 範囲(Cell2))
                Return New Range(Me, a.Row1, a.Col1, b.Row2, b.Col2)
            End Get
        End Property

        Private Function 範囲(cell As Object) As Range
            If TypeOf cell Is Range Then Return DirectCast(cell, Range)
            Dim parts = CStr(cell).Replace("$", "").Split(":"c)
            Dim first = 番地を読む(parts(0))
            Dim last = 番地を読む(parts(parts.Length - 1))
            Return New Range(Me, first.Item1, first.Item2, last.Item1, last.Item2)
        End Function
    End Class

    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer

        Friend Sub New(sheet As Worksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            _sheet = sheet
            Row1 = r1 : Col1 = c1 : Row2 = r2 : Col2 = c2
        End Sub

        '範囲の中の (行, 列) のセル。代入すればその値になる
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Dim r = Row1 + CInt(RowIndex) - 1
                Dim c = If(ColumnIndex Is Nothing, Col1, Col1 + CInt(ColumnIndex) - 1)
                Return New Range(_sheet, r, c, r, c)
            End Get
            Set(value As Object)
                Dim r = Row1 + CInt(RowIndex) - 1
                Dim c = If(ColumnIndex Is Nothing, Col1, Col1 + CInt(ColumnIndex) - 1)
                _sheet.値(Tuple.Create(r, c)) = value
            End Set
        End Property

        Public ReadOnly Property Borders As New Borders

        Public ReadOnly Property Characters(Optional Start As Object = Nothing, Optional Length As Object = Nothing) As Characters
            Get
                ' A new object comes back on every call, so a PhoneticCharacters set through it is
                ' not kept, while Excel sets that reading on the cell.
                Return New Characters
            End Get
        End Property

        Public ReadOnly Property Address(Optional RowAbsolute As Boolean = True, Optional ColumnAbsolute As Boolean = True, Optional ReferenceStyle As XlReferenceStyle = XlReferenceStyle.xlA1) As String
            Get
                Dim a = 番地(Row1, Col1, RowAbsolute, ColumnAbsolute)
                If Row1 = Row2 AndAlso Col1 = Col2 Then Return a
                Return a & ":" & 番地(Row2, Col2, RowAbsolute, ColumnAbsolute)
            End Get
        End Property

        Public Function [Select]() As Object
            Return Nothing
        End Function

        ''' <summary>
        ''' Nothing is copied to the clipboard here, unlike Excel's Copy.
        ''' </summary>
        Public Function Copy() As Object
            Return Nothing
        End Function

        '書式だけの貼り付けなので、値は変わらない
        Public Function PasteSpecial(Optional Paste As XlPasteType = XlPasteType.xlPasteFormats, Optional Operation As XlPasteSpecialOperation = XlPasteSpecialOperation.xlPasteSpecialOperationNone, Optional SkipBlanks As Object = Nothing, Optional Transpose As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    'セルの番地 ("B8" など) と行・列番号の行き来
    Friend Module セル番地

        '行・列番号から "B8" のような番地を作る
        Friend Function 番地(row As Integer, col As Integer, Optional rowAbs As Boolean = False, Optional colAbs As Boolean = False) As String
            Dim s = ""
            Do While col > 0
                s = Chr(Asc("A"c) + (col - 1) Mod 26) & s
                col = (col - 1) \ 26
            Loop
            Return If(colAbs, "$", "") & s & If(rowAbs, "$", "") & row
        End Function

        Friend Function 番地を読む(a As String) As Tuple(Of Integer, Integer)
            Dim col = 0, i = 0
            a = a.ToUpperInvariant()
            Do While i < a.Length AndAlso Char.IsLetter(a(i))
                col = col * 26 + (Asc(a(i)) - Asc("A"c) + 1)
                i += 1
            Loop
            Return Tuple.Create(CInt(a.Substring(i)), col)
        End Function
    End Module

    Public Class Borders
        Private ReadOnly _borders As New Dictionary(Of XlBordersIndex, Border)

        Default Public ReadOnly Property Item(Index As XlBordersIndex) As Border
            Get
                If Not _borders.ContainsKey(Index) Then _borders(Index) = New Border
                Return _borders(Index)
            End Get
        End Property
    End Class

    Public Class Border
        Public Property LineStyle As Object
        Public Property Weight As Object
        Public Property ColorIndex As Object
    End Class

    Public Class Characters
        Public Property PhoneticCharacters As String
    End Class

    Public Class PageSetup
        Public Property PrintArea As Object
    End Class

End Namespace

Namespace Global.System.Runtime.InteropServices

    'COM の無いここでは COM オブジェクトは無い: 解放するものも無い
    Friend NotInheritable Class Marshal
        Public Shared Function IsComObject(o As Object) As Boolean
            Return False
        End Function

        Public Shared Function ReleaseComObject(o As Object) As Integer
            Return 0
        End Function

        Public Shared Function FinalReleaseComObject(o As Object) As Integer
            Return 0
        End Function
    End Class

End Namespace
