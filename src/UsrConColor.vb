'見出しと 5 つの色見本から 1 色を選ぶコントロールです。
Public Class UsrConColor
    Inherits UsrConColorBase

    Public Sub New()
        ' Five swatches; the base makes its array one longer than this count, so indices 1 to 5
        ' are used and slot 0 stays empty.
        MyBase.New(5)
    End Sub

    ''' <summary>
    ''' color3 to color5 exist only here, because UserConColor2's array ends at index 2 and indexing
    ''' 3 there would be out of range.
    ''' </summary>
    Public Property color3() As Color
        Get
            Return GetColor(3)
        End Get
        Set(ByVal value As Color)
            SetColor(3, value)
        End Set
    End Property

    Public Property color4() As Color
        Get
            Return GetColor(4)
        End Get
        Set(ByVal value As Color)
            SetColor(4, value)
        End Set
    End Property

    Public Property color5() As Color
        Get
            Return GetColor(5)
        End Get
        Set(ByVal value As Color)
            SetColor(5, value)
        End Set
    End Property
End Class
