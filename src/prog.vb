''' <summary>
''' Excel 出力中の進捗表示。ProgressBar1 と parcent（％表示）は Common.progress が更新する。
''' </summary>
Public Class prog

End Class
