' Reaches the program's forms as the program does, through their default instances, and raises
' the events that the windowing system would.
Friend Module Screens

    ReadOnly Property Forms As KeyBoardTester.My.MyProject.MyForms
        Get
            Return KeyBoardTester.My.MyProject.Forms
        End Get
    End Property

    ' Calls the control's protected On<Event> method, which runs the handlers of that event.
    Sub Raise(target As Control, eventName As String, args As EventArgs)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(target, {args})
    End Sub

    ' The value of one of the screen's private fields.
    Function Field(screen As Form, name As String) As Object
        Return screen.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(screen)
    End Function

    ' Whether the Graphics is disposed: drawing with it then fails.
    Function Released(drawing As Graphics) As Boolean
        Try
            drawing.DrawLine(Pens.Red, 0, 0, 1, 1)
            Return False
        Catch ex As ArgumentException
            Return True
        End Try
    End Function

    ' The program keeps msgFile.bin and pageFileL.pg in its working folder: each test gets its own.
    Function NewWorkingFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Return folder
    End Function

End Module
