Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on a thread of its own, so it gets fresh My.Forms default instances, starting
''' from default settings and an empty C: folder in the working directory.
''' </summary>
Friend Module Ui
    Friend ReadOnly Property Forms As GTALauncher.My.MyProject.MyForms
        Get
            Return GTALauncher.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As GTALauncher.My.MySettings
        Get
            Return GTALauncher.My.MySettings.Default
        End Get
    End Property

    Public Sub Run(body As Action)
        IO.Directory.SetCurrentDirectory(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "GTALauncher.Tests")).FullName)
        Settings.Reset()
        If IO.Directory.Exists("C:") Then IO.Directory.Delete("C:", True)
        For Each literal In IO.Directory.GetFiles(".").Where(Function(name) name.Contains("C:\"))
            IO.File.Delete(literal)
        Next
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open In Application.OpenForms.Cast(Of Form).ToList()
                                             If Not open.InvokeRequired Then open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(60000) Then Throw New TimeoutException("The test's thread did not end.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the forms of this thread handle their pending messages, paints among them.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    Public Sub ClickLink(link As LinkLabel)
        link.GetType().GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Writes a program at each path, the first as Mono maps it and the others under their very names,
    ''' that leaves a file when run; gives that file's path.
    ''' </summary>
    Public Function MarkingProgram(ParamArray paths() As String) As String
        Dim mark = IO.Path.GetFullPath(paths(0).Replace("\", "_") & ".ran")
        IO.File.WriteAllText(paths(0), "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x '" & paths(0) & "'").WaitForExit()
        For Each path In paths.Skip(1)
            Process.Start("cp", "-p '" & paths(0) & "' '" & path & "'").WaitForExit()
        Next
        Return mark
    End Function

    Public Function Appears(path As String) As Boolean
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until IO.File.Exists(path) OrElse DateTime.Now > until
            Thread.Sleep(50)
        Loop
        Return IO.File.Exists(path)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) Not f.InvokeRequired AndAlso Not f.IsDisposed)
    End Function
End Module

''' <summary>
''' Answers the message boxes and input boxes that open on this thread while it lives: it notes
''' each message and types the next answer into each input box.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For Each open In Application.OpenForms.Cast(Of Form).ToList()
            If open.InvokeRequired OrElse Not open.Modal Then Continue For
            Dim text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim box = open.Controls.OfType(Of TextBox).FirstOrDefault()
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(open)))
            ElseIf box IsNot Nothing AndAlso open.GetType() Is GetType(Form) Then
                box.Text = answers.Dequeue()
            Else
                Continue For
            End If
            open.DialogResult = DialogResult.OK
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
