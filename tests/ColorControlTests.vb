'色を選ぶコントロールを、Form1 が置いたとおりの姿で確かめます。
<TestFixture()> _
Public Class ColorControlTests

    Private Shared Sub ClickAt(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        ' OnMouseClick is protected, so it is called by reflection; Invoke dispatches virtually
        ' and runs the control's override.
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        onClick.Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    'コントロールを描き、中ほどの行で指定の色が描かれている所を左から探して、その x を返します。
    Private Shared Function FindColor(ByVal c As Control, ByVal target As Color) As Integer
        Using bmp As New Bitmap(c.Width, c.Height)
            ' Renders off-screen, so the form need not be shown.
            c.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
            For x As Integer = 0 To bmp.Width - 1
                ' Steps one pixel right of the first matching pixel so the click falls inside the
                ' swatch rather than on its edge.
                If bmp.GetPixel(x, c.Height \ 2).ToArgb() = target.ToArgb() Then Return x + 1
            Next
        End Using
        ' Assert.Fail throws, so the Return -1 below is never reached.
        Assert.Fail("色見本が見つかりません: " & target.ToString())
        Return -1
    End Function

    'UsrConColorHoui で 3 番目の色見本 (白) をクリックすると選ばれ、印が付きます。
    <Test()> _
    Public Sub ClickingUsrConColorSwatchSelectsAndMarksIt()
        Using f As New hayami7.Form1()
            Dim houi As hayami7.UsrConColor = CType(Form1Tests.Find(f, "UsrConColorHoui"), hayami7.UsrConColor)
            ' Red is the first, selected swatch as Form1 sets it up; its x is taken for the check
            ' that it loses the mark.
            Dim red As Integer = FindColor(houi, Color.Red)
            Dim x As Integer = FindColor(houi, Color.White)
            ClickAt(houi, x, houi.Height \ 2)
            Assert.AreEqual(3, houi.selectedIndex)
            Assert.AreEqual(Color.White, houi.selectedColor)
            Using bmp As New Bitmap(houi.Width, houi.Height)
                houi.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                ' Row 1 lies above the swatch, whose top is 2, but inside the inflated highlight
                ' frame, so it shows Highlight only over the selected swatch.
                Assert.AreEqual(SystemColors.Highlight.ToArgb(), bmp.GetPixel(x, 1).ToArgb())
                Assert.AreNotEqual(SystemColors.Highlight.ToArgb(), bmp.GetPixel(red, 1).ToArgb())
            End Using
        End Using
    End Sub

    '見出しの上をクリックしても選んでいる色は変わりません。
    <Test()> _
    Public Sub ClickingTitleKeepsSelection()
        Using f As New hayami7.Form1()
            Dim houi As hayami7.UsrConColor = CType(Form1Tests.Find(f, "UsrConColorHoui"), hayami7.UsrConColor)
            ' This point lies left of every swatch, so the hit test matches none.
            ClickAt(houi, 10, 8)
            Assert.AreEqual(1, houi.selectedIndex)
            Assert.AreEqual(Color.Red, houi.selectedColor)
        End Using
    End Sub

    'UserConColor2SpectrumO で 2 番目の色見本をクリックすると color2 が選ばれます。
    <Test()> _
    Public Sub ClickingUserConColor2SwatchSelectsIt()
        Using f As New hayami7.Form1()
            Dim o As hayami7.UserConColor2 = CType(Form1Tests.Find(f, "UserConColor2SpectrumO"), hayami7.UserConColor2)
            ' Checks the starting color so the later assertion proves the click changed it.
            Assert.AreEqual(Color.DeepSkyBlue, o.selectedColor)
            ClickAt(o, FindColor(o, Color.Silver), o.Height \ 2)
            Assert.AreEqual(2, o.selectedIndex)
            Assert.AreEqual(Color.Silver, o.selectedColor)
        End Using
    End Sub

    'UsrOdCombo1 の項目を選ぶと selectedColor がその色になり、ない色を設定すると項目に加わって選ばれます。
    <Test()> _
    Public Sub UsrOdComboFollowsPickedAndSetColor()
        Using f As New hayami7.Form1()
            Dim combo As hayami7.UsrOdCombo = CType(Form1Tests.Find(f, "UsrOdCombo1"), hayami7.UsrOdCombo)
            Assert.AreEqual(Color.Black, combo.selectedColor)
            Dim inner As ComboBox = CType(combo.Controls(0), ComboBox)
            ' Setting the inner ComboBox's index stands for a user pick; index 3 is Red in the
            ' list the constructor fills.
            inner.SelectedIndex = 3
            Assert.AreEqual(Color.Red, combo.selectedColor)
            Dim count As Integer = inner.Items.Count
            ' Teal is not among the ten items, so the setter appends it.
            combo.selectedColor = Color.Teal
            Assert.AreEqual(count + 1, inner.Items.Count)
            Assert.AreEqual(Color.Teal, combo.selectedColor)
        End Using
    End Sub

    '設定の順によらず selectedIndex と selectedColor がそろいます。
    <Test()> _
    Public Sub SettingsInAnyOrderStayConsistent()
        ' Built without a form, so the index starts at 1 and no color is set.
        Dim c As New hayami7.UsrConColor()
        c.selectedIndex = 2
        c.color1 = Color.Red
        c.color2 = Color.Blue
        ' The index was set before the colors, yet the result is right, because selectedColor
        ' reads colors(index) at the time of the call.
        Assert.AreEqual(Color.Blue, c.selectedColor)
        c.selectedColor = Color.Red
        Assert.AreEqual(1, c.selectedIndex)
        ' Green matches no swatch, so color1 is overwritten and the index stays 1.
        c.selectedColor = Color.Green
        Assert.AreEqual(1, c.selectedIndex)
        Assert.AreEqual(Color.Green, c.color1)
        Dim d As New hayami7.UserConColor2()
        ' On a fresh UserConColor2 both swatches are unset, so Gold matches neither and becomes
        ' color1; selecting index 1 later reads it back.
        d.selectedColor = Color.Gold
        d.color2 = Color.Navy
        d.selectedIndex = 1
        Assert.AreEqual(Color.Gold, d.selectedColor)
        Assert.AreEqual(Color.Gold, d.color1)
    End Sub
End Class
