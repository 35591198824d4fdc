''' <summary>
''' Shows the folder of each configured game with its files and folders beneath it.
''' </summary>
Public Class Explorer1

    Private Sub Explorer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each exe As String In {My.Settings.gta3exelocation, My.Settings.gtavcexeloc, My.Settings.gtasaexeloc}
            Dim folder As String = IO.Path.GetDirectoryName(exe)
            Dim node As TreeNode = TreeView1.Nodes.Add(folder)
            If My.Computer.FileSystem.DirectoryExists(folder) Then
                For Each entry As String In IO.Directory.GetFileSystemEntries(folder)
                    node.Nodes.Add(IO.Path.GetFileName(entry))
                Next
            End If
        Next
    End Sub

End Class
