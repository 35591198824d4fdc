''' <summary>
''' Calls the application's protected OnCreateMainForm through reflection, as startup would, and
''' checks that it sets MainForm to the My.Forms default SplashScreen1 of the test's thread.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramsStartOpensSplashScreen1()
        Ui.Run(Sub()
                   Dim app As New GTALauncher.My.MyApplication()
                   app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
                   Dim mainForm = app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public).GetValue(app)
                   Assert.Same(Ui.Forms.SplashScreen1, mainForm)
               End Sub)
    End Sub
End Class
