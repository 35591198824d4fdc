''' <summary>
''' Backs up Vice City saves through GTA3BSaves.Backup, overwriting older copies.
''' </summary>
Public Class GTAVCBSaves

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GTA3BSaves.Backup("GTA Vice City User Files", "C:\GTALauncher\backups\gtavc")
    End Sub

End Class
