Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents RectangleShape578 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape577 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape576 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape575 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape574 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape573 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape572 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape571 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape570 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape569 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape568 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape567 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape566 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape565 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape564 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape563 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape562 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape561 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape560 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
