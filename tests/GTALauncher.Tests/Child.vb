''' <summary>
''' Clicks Exit in a process of its own, since Exit ends the process: the process ends with 0 when
''' Exit ended it, with 3 when the click returned.
''' </summary>
Public Module Child
    Public Function Main() As Integer
        GTALauncher.My.MyProject.Forms.SplashScreen1.ExitToolStripMenuItem.PerformClick()
        Return 3
    End Function
End Module
