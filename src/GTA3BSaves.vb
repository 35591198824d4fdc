Public Class GTA3BSaves

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Backup("GTA3 User Files", "C:\GTALauncher\backups\gta3")
    End Sub

    ''' <summary>
    ''' Copies the game's save folder in My Documents over the backup folder. The other two backup
    ''' forms use this as well.
    ''' </summary>
    Friend Shared Sub Backup(ByVal saveFolder As String, ByVal backupFolder As String)
        Dim saves As String = My.Computer.FileSystem.CombinePath(My.Computer.FileSystem.SpecialDirectories.MyDocuments, saveFolder)
        If My.Computer.FileSystem.DirectoryExists(saves) Then
            My.Computer.FileSystem.CopyDirectory(saves, backupFolder, True)
            MsgBox("Your saves were backed up to " & backupFolder)
        Else
            MsgBox("No saves were found in " & saves)
        End If
    End Sub

End Class
