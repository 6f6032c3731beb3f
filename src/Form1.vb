Public Class Form1

    'A4 用紙の幅 (mm) です。
    Private Const A4Width As Integer = 210

End Class
