' 代替: WScript.Shell (Windows Script Host の WshShell COM オブジェクト) の代わり。
' CreateObject("WScript.Shell") は ProgId でこのクラスを見つける。SpecialFolders(名前) は
' "MyDocuments"、"Desktop" などのフォルダーを Environment.GetFolderPath で答える (知らない名前は "")。
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell

    Public Function SpecialFolders(Index As Object) As String
        Dim folder As Environment.SpecialFolder
        If [Enum].TryParse(CStr(Index), True, folder) Then Return Environment.GetFolderPath(folder)
        Return ""
    End Function

End Class
