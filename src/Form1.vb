Public Class Form1

    '「天体・星図色」タブで色を選ぶ行の幅 (ピクセル) です。
    Private Const ColorRowWidth As Integer = 210

End Class
