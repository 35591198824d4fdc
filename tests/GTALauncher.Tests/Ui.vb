Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on a thread of its own, so it gets fresh My.Forms default instances, starting
''' from default settings in a working directory of its own, where the C:\ paths land.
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
        IO.Directory.SetCurrentDirectory(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "GTALauncher.Tests", Guid.NewGuid().ToString())).FullName)
        Settings.Reset()
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         ' A tray icon shown again after it was hidden outlives its form under Mono, so it is hidden first.
                                         If Forms.m_SplashScreen1 IsNot Nothing Then Forms.m_SplashScreen1.NotifyIcon1.Visible = False
                                         For Each open In Application.OpenForms.Cast(Of Form).ToList()
                                             If Not open.InvokeRequired Then open.Dispose()
                                         Next
                                         ' Its tray icon goes with it, while the display is still there.
                                         If Forms.m_SplashScreen1 IsNot Nothing Then Forms.m_SplashScreen1.Dispose()
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        If Not worker.Join(60000) Then Throw New TimeoutException("The test's thread did not end.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the forms of this thread handle their messages, paints among them, until the condition holds.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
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
        Process.Start("chmod", "+x """ & paths(0) & """").WaitForExit()
        For Each path In paths.Skip(1)
            Process.Start("cp", "-p """ & paths(0) & """ """ & path & """").WaitForExit()
        Next
        Return mark
    End Function

    ''' <summary>Puts an empty file in the working directory under the path's very name, as Mono looks a C:\ path up.</summary>
    Public Sub PlaceUnderItsVeryName(path As String)
        Process.Start("touch", """" & path & """").WaitForExit()
    End Sub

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
''' Answers the message boxes, input boxes and file dialogs that open on this thread while it lives:
''' it notes each message and types the next answer into each input box or file dialog.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly seen As New HashSet(Of Form)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For Each open In Application.OpenForms.Cast(Of Form).ToList()
            ' A dialog is answered on the tick after the one that first sees it, once it is up.
            If open.InvokeRequired OrElse Not open.Modal OrElse seen.Add(open) OrElse Not answered.Add(open) Then Continue For
            Dim text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim box = open.Controls.OfType(Of TextBox).FirstOrDefault()
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(open)))
                open.DialogResult = DialogResult.OK
            ElseIf box IsNot Nothing AndAlso open.GetType() Is GetType(Form) Then
                box.Text = answers.Dequeue()
                open.DialogResult = DialogResult.OK
            ElseIf open.GetType().Name = "DialogForm" Then
                ' A file dialog: the answer goes into its file name box; Nothing cancels it.
                Dim answer = answers.Dequeue()
                If answer Is Nothing Then
                    open.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
                    Continue For
                End If
                open.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = answer
                open.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
