''' <summary>
''' Shows a top-most form that recolors an indicator for the mouse button in use (Cornsilk while
''' held, Chocolate after release) and draws red freehand lines on Panel1 while a button is held.
''' MouseDown sets the pressed flag and the start point, MouseMove draws each segment and moves the
''' start to its end, and MouseUp clears the flag. Wheel notches move Scrollbar. Closing shows
''' Form1.
''' </summary>
Public Class Mouse_Default
    Dim g As Graphics
    Dim x1, y1, x2, y2 As Integer
    Dim pen1 As New Pen(Color.Red)
    Dim mousePressed As Integer = 0

    Private Sub Mouse_Default_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' The path is relative, so the file is looked up in the current working directory.
        If My.Computer.FileSystem.FileExists("pageFileL.pg") = False Then
            Me.Hide()
        End If
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp

        If e.Button.ToString() = "Right" Then
            Rclick.BackColor = Color.Chocolate
        ElseIf e.Button.ToString() = "Left" Then
            Lclick.BackColor = Color.Chocolate
        ElseIf e.Button.ToString() = "Middle" Then
            Sclick.BackColor = Color.Chocolate
        End If
        mousePressed = 0
    End Sub
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        mousePressed = 1
        If (e.Button.ToString() = "Right") Then
            Rclick.BackColor = Color.Cornsilk
        ElseIf (e.Button.ToString() = "Left") Then
            Lclick.BackColor = Color.Cornsilk
        ElseIf (e.Button.ToString() = "Middle") Then
            Sclick.BackColor = Color.Cornsilk
        End If
        x1 = e.X
        y1 = e.Y
    End Sub
    Private Sub Mouse_Default_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        ' Only deltas of exactly 120 or -120 move the bar by one step, clamped to 1 to 99.
        If e.Delta = 120 Then
            Scrollbar.Value += 1
            If Scrollbar.Value > 99 Then
                Scrollbar.Value = 99
            End If
        ElseIf e.Delta = -120 Then
            Scrollbar.Value -= 1
            If Scrollbar.Value < 1 Then
                Scrollbar.Value = 1
            End If
        End If
    End Sub
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' mousePressed is an Integer, so 1 converts to True and 0 to False, and drawing happens
        ' only between MouseDown and MouseUp.
        If mousePressed Then
            x2 = e.X
            y2 = e.Y
            g = Panel1.CreateGraphics()
            g.DrawLine(pen1, x1, y1, x2, y2)
            g.Dispose()
            x1 = x2
            y1 = y2
        End If
    End Sub

    Private Sub Mouse_Default_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Form1.Show()
    End Sub
End Class
