' The test screens, opened as Form1's buttons open them, with the files that the licence check
' leaves in the working folder.
Public Class ScreenTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts in its own folder with both
    ''' files present and empty.
    ''' </summary>
    Public Sub New()
        NewWorkingFolder()
        File.WriteAllBytes("msgFile.bin", {})
        File.WriteAllBytes("pageFileL.pg", {})
    End Sub

    <Fact>
    Sub MouseButtonsLightTheirIndicatorsTheWheelMovesTheBarAndADragReleasesItsGraphics()
        Dim screen = Forms.Mouse_Default
        screen.Show()
        For Each indicator In {(MouseButtons.Left, screen.Lclick), (MouseButtons.Right, screen.Rclick),
                               (MouseButtons.Middle, screen.Sclick)}
            ' Each button lights its own indicator Cornsilk while held and turns it Chocolate on
            ' release.
            Raise(screen.Panel1, "MouseDown", New MouseEventArgs(indicator.Item1, 1, 10, 10, 0))
            Assert.Equal(Color.Cornsilk, indicator.Item2.BackColor)
            Raise(screen.Panel1, "MouseUp", New MouseEventArgs(indicator.Item1, 1, 10, 10, 0))
            Assert.Equal(Color.Chocolate, indicator.Item2.BackColor)
        Next
        ' One wheel notch is a delta of 120.
        Dim wheel = Sub(delta As Integer) Raise(screen, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 10, 10, delta))
        wheel(120)
        Assert.Equal(2, screen.Scrollbar.Value)
        ' Two notches down from 2 leave the bar at 1, so the test expects no value below 1.
        wheel(-120)
        wheel(-120)
        Assert.Equal(1, screen.Scrollbar.Value)
        ' A hundred notches up must stop at 99.
        For steps = 1 To 100
            wheel(120)
        Next
        Assert.Equal(99, screen.Scrollbar.Value)
        ' A left-button drag draws with the private Graphics g, which must already be disposed
        ' once the move is handled.
        Raise(screen.Panel1, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(screen.Panel1, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 20, 20, 0))
        Assert.True(Released(Field(screen, "g")))
        Forms.Mouse_Default = Nothing
    End Sub

    <Fact>
    Sub ATouchStartsWhereItClicksAndDrawsFromThere()
        Dim screen = Forms.Touch_default
        screen.Show()
        ' x1 and y1 come back boxed, so the expected tuples use CObj to share the tuple type.
        Dim start = Function() (Field(screen, "x1"), Field(screen, "y1"))
        ' The screen has an area that holds the points touched.
        Assert.True(screen.ClientRectangle.Contains(10, 20))
        Assert.True(screen.ClientRectangle.Contains(30, 40))
        ' A click sets the start point; a move then draws from it and makes its own point the new
        ' start.
        Raise(screen, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 20, 0))
        Assert.Equal((CObj(10), CObj(20)), start())
        Raise(screen, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0))
        Assert.Equal((CObj(30), CObj(40)), start())
        Assert.True(Released(Field(screen, "g")))
        Forms.Touch_default = Nothing
    End Sub

    <Fact>
    Sub KeysLightOnPressAndReleaseAndKeysWithNoButtonShowInTheOptionalArea()
        Dim screen = Forms.KBD_Default
        screen.Show()
        screen.Activate()
        ' A comes from the X server as a user types it: a disabled screen gets no key.
        Dim typed = Function(action As String, lit As Color)
                        ' xdotool types into the window that has focus, which is why the screen is
                        ' shown and activated first.
                        Process.Start("xdotool", action & " a").WaitForExit()
                        ' Pumps messages for up to about two seconds (100 waits of 20 ms), then
                        ' returns the colour as it stands, so a failure reports it.
                        For wait = 1 To 100
                            Application.DoEvents()
                            If screen.AKey.BackColor = lit Then Exit For
                            Thread.Sleep(20)
                        Next
                        Return screen.AKey.BackColor
                    End Function
        Assert.Equal(Color.Salmon, typed("keydown", Color.Salmon))
        Assert.Equal(Color.SeaGreen, typed("keyup", Color.SeaGreen))
        Dim misc = screen.MiscKey.Text
        ' ShiftKey does not tell left from right, so both shift keys light.
        Raise(screen, "KeyDown", New KeyEventArgs(Keys.ShiftKey))
        Assert.Equal(Color.Salmon, screen.LeftShiftKey.BackColor)
        Assert.Equal(Color.Salmon, screen.RightShiftKey.BackColor)
        Assert.Equal(misc, screen.MiscKey.Text)
        ' F13 has no button: its code, 124, and its name go to the label and the optional-area
        ' key.
        Raise(screen, "KeyUp", New KeyEventArgs(Keys.F13))
        Assert.Equal("124", screen.KC_lable.Text)
        Assert.Equal("F13", screen.MiscKey.Text)
        Forms.KBD_Default = Nothing
    End Sub

    <Fact>
    Sub ClosingTheKeyboardScreenDeletesOneFileEachTime()
        Forms.KBD_Default.Show()
        Forms.KBD_Default.Close()
        ' DoEvents lets the close finish before the files are checked.
        Application.DoEvents()
        Assert.False(File.Exists("pageFileL.pg"))
        Assert.True(File.Exists("msgFile.bin"))
        ' The closed instance was disposed, so this access builds a new one, whose close removes
        ' the other file.
        Forms.KBD_Default.Show()
        Forms.KBD_Default.Close()
        Application.DoEvents()
        Assert.False(File.Exists("msgFile.bin"))
        Forms.Form1 = Nothing
    End Sub

End Class
