Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

End Class
