'プログラムの起動と Form1 の画面を確かめます。
<TestFixture()> _
Public Class Form1Tests

    '利用者と同じく mono で hayami7.exe を起動し、落ちずに動き続けることを確かめます。
    <Test()> _
    Public Sub ProgramStartsWithoutException()
        ' The path is quoted so spaces in the assembly location stay one argument.
        Dim info As New ProcessStartInfo("mono", """" & GetType(hayami7.Form1).Assembly.Location & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            ' Waits up to 8 seconds; a running GUI program should still be open then, so exiting
            ' counts as failure.
            Dim exited As Boolean = p.WaitForExit(8000)
            ' Kill before reading, because ReadToEnd waits until the error stream closes, which
            ' happens when the process ends.
            If Not exited Then p.Kill()
            Dim errors As String = p.StandardError.ReadToEnd()
            Assert.IsFalse(exited, "hayami7.exe が終わりました: " & errors)
            ' Any exception text on standard error fails the test even if the window stayed open.
            StringAssert.DoesNotContain("Exception", errors)
        End Using
    End Sub

    'My.Application と同じく Form1 を作って表示し、主な部品と画像がそろっていることを確かめます。
    <Test()> _
    Public Sub MainWindowHoldsItsParts()
        Using f As New hayami7.Form1()
            f.Show()
            ' Lets pending layout and paint messages run before the parts are inspected.
            Application.DoEvents()
            Dim menu As MenuStrip = CType(Find(f, "MenuStrip1"), MenuStrip)
            Assert.AreEqual(3, menu.Items.Count)
            Dim tools As ToolStrip = CType(Find(f, "ToolStrip1"), ToolStrip)
            Assert.IsNotNull(tools.Items("NewToolStripButton").Image)
            Assert.IsNotNull(tools.Items("ViewToolStripButton").Image)
            Assert.IsNotNull(f.Icon)
            Dim right As TabControl = CType(Find(f, "TabControlRight"), TabControl)
            For Each name As String In New String() {"TabPageHtbml", "TabPageHome", "TabPageDoc"}
                Assert.IsTrue(right.TabPages.ContainsKey(name), name)
            Next
            Dim left As TabControl = CType(Find(f, "TabControlLeft"), TabControl)
            Assert.AreEqual(6, left.TabPages.Count)
            For Each page As TabPage In left.TabPages
                ' Each tab is selected and messages pumped, because page.Visible is true only for
                ' the page being shown.
                left.SelectedTab = page
                Application.DoEvents()
                Assert.IsTrue(page.Visible, page.Name)
                Assert.Greater(page.Controls.Count, 0, page.Name)
            Next
            Assert.AreEqual(Color.Red, CType(Find(f, "UsrConColorHoui"), hayami7.UsrConColor).selectedColor)
        End Using
    End Sub

    Friend Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' Searches all nested children; exactly one match is required, so a duplicate or missing
        ' name fails here.
        Dim found() As Control = f.Controls.Find(name, True)
        Assert.AreEqual(1, found.Length, name)
        Return found(0)
    End Function
End Class
