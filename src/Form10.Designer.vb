<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AxSelectFile1 = New AxCOMPATUILib.AxSelectFile()
        CType(Me.AxSelectFile1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxSelectFile1
        '
        Me.AxSelectFile1.Location = New System.Drawing.Point(12, 19)
        Me.AxSelectFile1.Name = "AxSelectFile1"
        Me.AxSelectFile1.Size = New System.Drawing.Size(634, 95)
        Me.AxSelectFile1.TabIndex = 0
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 536)
        Me.Controls.Add(Me.AxSelectFile1)
        Me.Name = "Form10"
        Me.Text = "Form10"
        CType(Me.AxSelectFile1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AxSelectFile1 As AxCOMPATUILib.AxSelectFile
End Class
