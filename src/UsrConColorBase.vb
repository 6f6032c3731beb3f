'UsrConColor と UserConColor2 に共通の部分です。見出しと色見本を並べて描き、クリックされた色見本を選びます。
Public MustInherit Class UsrConColorBase
    Inherits UserControl

    ''' <summary>
    ''' Indexed from 1; slot 0 is allocated but never read or drawn, since every loop runs from 1 to
    ''' colors.Length - 1.
    ''' </summary>
    Private ReadOnly colors() As Color
    Private index As Integer = 1
    Private title As String = ""

    Protected Sub New(ByVal count As Integer)
        ' ReDim colors(count) gives count + 1 elements (0 to count), so colors.Length - 1 equals
        ' the swatch count.
        ReDim colors(count)
        Me.DoubleBuffered = True
        ' Swatch size and position come from Width and Height, so the control must repaint
        ' whenever it is resized.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Function GetColor(ByVal i As Integer) As Color
        Return colors(i)
    End Function

    Protected Sub SetColor(ByVal i As Integer, ByVal value As Color)
        colors(i) = value
        Me.Invalidate()
    End Sub

    Public Property color1() As Color
        Get
            Return GetColor(1)
        End Get
        Set(ByVal value As Color)
            SetColor(1, value)
        End Set
    End Property

    Public Property color2() As Color
        Get
            Return GetColor(2)
        End Get
        Set(ByVal value As Color)
            SetColor(2, value)
        End Set
    End Property

    Public Property titleText() As String
        Get
            Return title
        End Get
        Set(ByVal value As String)
            title = value
            Me.Invalidate()
        End Set
    End Property

    '1 から始まる番号です。
    Public Property selectedIndex() As Integer
        Get
            Return index
        End Get
        Set(ByVal value As Integer)
            index = value
            Me.Invalidate()
        End Set
    End Property

    '色見本にある色ならその色見本を選び、ない色なら選んでいる色見本の色にします。
    Public Property selectedColor() As Color
        Get
            Return colors(index)
        End Get
        Set(ByVal value As Color)
            ' Colors are compared by ARGB value, so a named color matches the same value built
            ' from numbers; if the selected swatch already has it, nothing changes.
            If colors(index).ToArgb() = value.ToArgb() Then Return
            ' Searches in order, so with duplicate colors the lowest index wins, and a match only
            ' moves the selection without changing any color.
            For i As Integer = 1 To colors.Length - 1
                If colors(i).ToArgb() = value.ToArgb() Then
                    selectedIndex = i
                    Return
                End If
            Next
            ' No swatch matches, so the selected swatch's color is replaced and the index stays;
            ' e.g. index 1 with Red and Blue, setting Green makes color1 Green.
            SetColor(index, value)
        End Set
    End Property

    Private Function SwatchBounds(ByVal i As Integer) As Rectangle
        Dim side As Integer = Me.Height - 4
        ' Square swatches of side Height - 4, right-aligned with 3-pixel steps; e.g. Width 210,
        ' Height 20, five swatches: side 16, swatch 1 left = 210 - 5*19 - 1 = 114, swatch 5 left =
        ' 190.
        Return New Rectangle(Me.Width - (colors.Length - i) * (side + 3) - 1, 2, side, side)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The title gets only the space left of the first swatch and is cut with an ellipsis
        ' instead of running under the swatches.
        Dim textArea As New Rectangle(0, 0, SwatchBounds(1).Left, Me.Height)
        TextRenderer.DrawText(e.Graphics, title, Me.Font, textArea, Me.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        For i As Integer = 1 To colors.Length - 1
            Dim r As Rectangle = SwatchBounds(i)
            Using b As New SolidBrush(colors(i))
                e.Graphics.FillRectangle(b, r)
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, r)
            If i = index Then
                ' Grows the rectangle by 1 on each side so the 2-pixel highlight frames the gray
                ' border instead of covering the fill.
                r.Inflate(1, 1)
                Using p As New Pen(SystemColors.Highlight, 2)
                    e.Graphics.DrawRectangle(p, r)
                End Using
            End If
        Next
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        For i As Integer = 1 To colors.Length - 1
            ' Every swatch is tested; a click in a gap or on the title matches none and leaves
            ' selectedIndex as it was.
            If SwatchBounds(i).Contains(e.Location) Then selectedIndex = i
        Next
    End Sub
End Class
