' The test screens, opened as Form1's buttons open them, with the files that the licence check
' leaves in the working folder.
Public Class ScreenTests

    Public Sub New()
        NewWorkingFolder()
        File.WriteAllBytes("msgFile.bin", {})
        File.WriteAllBytes("pageFileL.pg", {})
    End Sub

    <Fact>
    Sub MouseButtonsLightTheirIndicatorsAndTheWheelMovesTheBar()
        Dim screen = Forms.Mouse_Default
        screen.Show()
        For Each indicator In {(MouseButtons.Left, screen.Lclick), (MouseButtons.Right, screen.Rclick),
                               (MouseButtons.Middle, screen.Sclick)}
            Raise(screen.Panel1, "MouseDown", New MouseEventArgs(indicator.Item1, 1, 10, 10, 0))
            Assert.Equal(Color.Cornsilk, indicator.Item2.BackColor)
            Raise(screen.Panel1, "MouseUp", New MouseEventArgs(indicator.Item1, 1, 10, 10, 0))
            Assert.Equal(Color.Chocolate, indicator.Item2.BackColor)
        Next
        Dim wheel = Sub(delta As Integer) Raise(screen, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 10, 10, delta))
        wheel(120)
        Assert.Equal(2, screen.Scrollbar.Value)
        wheel(-120)
        wheel(-120)
        Assert.Equal(1, screen.Scrollbar.Value)
        For steps = 1 To 100
            wheel(120)
        Next
        Assert.Equal(99, screen.Scrollbar.Value)
        Forms.Mouse_Default = Nothing
    End Sub

    <Fact>
    Sub ATouchStartsWhereItClicksAndDrawsFromThere()
        Dim screen = Forms.Touch_default
        screen.Show()
        Dim start = Function() (GetType(Touch_default).GetField("x1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(screen),
                                GetType(Touch_default).GetField("y1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(screen))
        Raise(screen, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 20, 0))
        Assert.Equal((CObj(10), CObj(20)), start())
        Raise(screen, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0))
        Assert.Equal((CObj(30), CObj(40)), start())
        Forms.Touch_default = Nothing
    End Sub

End Class
