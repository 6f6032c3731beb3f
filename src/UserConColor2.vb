'見出しと 2 つの色見本から 1 色を選ぶコントロールです。
Public Class UserConColor2
    Inherits UsrConColorBase

    Public Sub New()
        MyBase.New(2)
    End Sub
End Class
