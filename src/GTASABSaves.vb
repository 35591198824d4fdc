''' <summary>
''' Backs up San Andreas saves through GTA3BSaves.Backup into a fixed folder.
''' </summary>
Public Class GTASABSaves

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GTA3BSaves.Backup("GTA San Andreas User Files", "C:\GTALauncher\backups\gtasa")
    End Sub

End Class
