Namespace My

    ' The application framework shows SplashScreen1 while Form1 loads, then runs Form1.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.KeyBoardTester.Form1
        End Sub

        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.KeyBoardTester.SplashScreen1
        End Sub

    End Class

End Namespace
