Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'タブ切替時の状態（main_program_tabcontrol_SelectedIndexChanged）
    'もしもの項目が出せない時に 1 にして、直前のタブ（tabidx）へ戻す
    Private tabsel As Integer = 0
    '直前に選択されていたタブの番号と名前
    Private tabidx As Integer = 0
    Private tabname As String = ""

End Class
