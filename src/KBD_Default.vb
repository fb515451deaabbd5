''' <summary>
''' Shows which physical keys are down by colouring on-screen key buttons: salmon while a key is
''' held, sea green after release. Each key event looks up a control named "KBD_" plus the numeric
''' key code. Shift, Ctrl and Alt colour both their left and right buttons. Keys with no matching
''' control are shown in a fallback button instead.
''' </summary>
Public Class KBD_Default
    'Shift 16
    'Alt 18
    'Ctrl 17
#Region "Keys Bahaviour"
    Private Sub KBD_Default_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Dim c_color As Color = Color.SeaGreen
        Try
            If e.KeyCode = Keys.ShiftKey Then
                RightShiftKey.BackColor = c_color
                LeftShiftKey.BackColor = c_color
            ElseIf e.KeyCode = Keys.ControlKey Then
                RightControlKey.BackColor = c_color
                LeftControlKey.BackColor = c_color
            ElseIf e.KeyCode = Keys.Menu Then
                RightAltKey.BackColor = c_color
                LeftAltKey.BackColor = c_color
            Else
                ' Concatenating the key code gives its number, so A becomes "KBD_65". When no
                ' control has that name, Find returns an empty array and indexing it throws, which
                ' sends the key to the Catch block.
                Me.Controls.Find("KBD_" & e.KeyCode, True)(0).BackColor = c_color
            End If
        Catch ex As Exception
            ' The label gets the numeric key code, while MiscKey shows the key's enum name, such
            ' as "F13".
            KC_lable.Text = e.KeyCode
            MiscKey.BackColor = c_color
            MiscKey.Text = e.KeyCode.ToString
        End Try
    End Sub
    Private Sub KBD_Default_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Dim c_color As Color = Color.Salmon
        Try
            If e.KeyCode = Keys.ShiftKey Then
                RightShiftKey.BackColor = c_color
                LeftShiftKey.BackColor = c_color
            ElseIf e.KeyCode = Keys.ControlKey Then
                RightControlKey.BackColor = c_color
                LeftControlKey.BackColor = c_color
            ElseIf e.KeyCode = Keys.Menu Then
                RightAltKey.BackColor = c_color
                LeftAltKey.BackColor = c_color
            Else
                ' This is the same lookup as in KeyUp, so a missing control also falls through to
                ' the Catch block here.
                Me.Controls.Find("KBD_" & e.KeyCode, True)(0).BackColor = c_color
            End If
        Catch ex As Exception
            KC_lable.Text = e.KeyCode
            MiscKey.BackColor = c_color
            MiscKey.Text = e.KeyCode.ToString
        End Try
    End Sub
#End Region

    Private Sub KBD_Default_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' Hide is called only when msgFile.bin is absent from the working directory.
        If My.Computer.FileSystem.FileExists("msgFile.bin") Then
        Else
            Me.Hide()
        End If
    End Sub


    Private Sub KBD_Default_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' At most one file is deleted per close, and pageFileL.pg takes priority. msgFile.bin is
        ' removed only when pageFileL.pg is absent.
        If My.Computer.FileSystem.FileExists("pageFileL.pg") Then
            My.Computer.FileSystem.DeleteFile("pageFileL.pg")
        ElseIf My.Computer.FileSystem.FileExists("msgFile.bin") Then
            My.Computer.FileSystem.DeleteFile("msgFile.bin")
        End If
        Form1.Show()
    End Sub
End Class
