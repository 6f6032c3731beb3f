'項目を色見本として描く、色を選ぶコンボボックスです。
Public Class UsrOdCombo
    Inherits UserControl

    Private WithEvents ComboBoxColor As New ComboBox()

    Public Sub New()
        ' OwnerDrawFixed sends all item painting through ComboBoxColor_DrawItem; DropDownList
        ' stops the user typing text that is not a Color item.
        ComboBoxColor.DrawMode = DrawMode.OwnerDrawFixed
        ComboBoxColor.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxColor.Width = 35
        ComboBoxColor.DropDownWidth = 60
        ' Ten items in a fixed order, so callers can rely on positions; Red, for example, is index
        ' 3.
        For Each c As Color In New Color() {Color.Black, Color.White, Color.Gray, Color.Red, Color.Orange, Color.Yellow, Color.Lime, Color.Cyan, Color.Blue, Color.Magenta}
            ComboBoxColor.Items.Add(c)
        Next
        Me.Controls.Add(ComboBoxColor)
    End Sub

    'ない色を設定すると、その色を項目に加えて選びます。
    Public Property selectedColor() As Color
        Get
            ' With no selection the getter returns Color.Empty instead of failing the cast.
            If ComboBoxColor.SelectedItem Is Nothing Then Return Color.Empty
            Return CType(ComboBoxColor.SelectedItem, Color)
        End Get
        Set(ByVal value As Color)
            For i As Integer = 0 To ComboBoxColor.Items.Count - 1
                If CType(ComboBoxColor.Items(i), Color).ToArgb() = value.ToArgb() Then
                    ComboBoxColor.SelectedIndex = i
                    Return
                End If
            Next
            ' Items.Add returns the new item's index, so the color is added and selected in one
            ' step; setting it again later finds it instead of adding a duplicate.
            ComboBoxColor.SelectedIndex = ComboBoxColor.Items.Add(value)
        End Set
    End Property

    Private Sub ComboBoxColor_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles ComboBoxColor.DrawItem
        e.DrawBackground()
        ' e.Index is -1 when no item is drawn, so only background and focus are painted.
        If e.Index >= 0 Then
            Dim r As Rectangle = e.Bounds
            ' Shrinking by 2 pixels leaves the background or highlight visible as a frame around
            ' the swatch.
            r.Inflate(-2, -2)
            Using b As New SolidBrush(CType(ComboBoxColor.Items(e.Index), Color))
                e.Graphics.FillRectangle(b, r)
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, r)
        End If
        e.DrawFocusRectangle()
    End Sub
End Class
