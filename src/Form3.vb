''' <summary>
''' Form2_FormClosing が Form5.status_flg の値で閉じる画面。
''' </summary>
Public Class Form3
    Inherits System.Windows.Forms.Form

End Class
