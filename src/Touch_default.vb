''' <summary>
''' Draws 10-pixel red lines on the form wherever the pointer moves, with no button needed. Each
''' move draws from the stored point to the current one and stores it. A click moves that point
''' instead. The form hides on load if pageFileL.pg is missing, and closing it shows Form1.
''' </summary>
Public Class Touch_default
    Dim g As Graphics
    Dim x1, y1, x2, y2 As Integer
    Dim pen1 As New Pen(Color.Red, 10)


    Private Sub Touch_default_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists("pageFileL.pg") = False Then
            Me.Hide()
        End If
    End Sub

    Private Sub Touch_default_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            x2 = e.X
            y2 = e.Y
            ' The first move draws from (0,0) unless a click came first, because x1 and y1 start
            ' at zero.
            g = CreateGraphics()
            g.DrawLine(pen1, x1, y1, x2, y2)
            g.Dispose()
            x1 = x2
            y1 = y2

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Moves the next segment's start to the click point.
    ''' </summary>
    Private Sub Touch_default_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Try
            x1 = e.X
            y1 = e.Y
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub Touch_default_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Form1.Show()
    End Sub
End Class
