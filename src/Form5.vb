''' <summary>
''' Form2_FormClosing が status_flg（2 なら Form3 を、それ以外はこの画面を閉じる）を読む。
''' </summary>
Public Class Form5

End Class
