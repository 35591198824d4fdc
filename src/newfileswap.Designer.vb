<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newfileswap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newfileswap))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.name5 = New System.Windows.Forms.TextBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.scm5 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.name10 = New System.Windows.Forms.TextBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.name9 = New System.Windows.Forms.TextBox
        Me.scm10 = New System.Windows.Forms.TextBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.scm9 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.name8 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.name7 = New System.Windows.Forms.TextBox
        Me.scm8 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.name6 = New System.Windows.Forms.TextBox
        Me.scm7 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.name4 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.scm6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.scm4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.name3 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.scm3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.name2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.scm2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.name1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.scm1 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(507, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "WARNING: There is a limit of 10 fileswaps to insure GTALauncher still runs norma" & _
            "l and doesn't slow down."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.name5)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.scm5)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.name10)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.name9)
        Me.GroupBox1.Controls.Add(Me.scm10)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.scm9)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.name8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.name7)
        Me.GroupBox1.Controls.Add(Me.scm8)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.name6)
        Me.GroupBox1.Controls.Add(Me.scm7)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.name4)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.scm6)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.scm4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.name3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.scm3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.name2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.scm2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.name1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.scm1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(723, 361)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fileswap"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(302, 326)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 24)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "Add"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 263)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Name"
        '
        'name5
        '
        Me.name5.Location = New System.Drawing.Point(63, 260)
        Me.name5.Name = "name5"
        Me.name5.Size = New System.Drawing.Size(204, 20)
        Me.name5.TabIndex = 33
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(273, 282)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 22)
        Me.Button17.TabIndex = 32
        Me.Button17.Text = "Browse..."
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 287)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 13)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "main.scm"
        '
        'scm5
        '
        Me.scm5.Location = New System.Drawing.Point(63, 284)
        Me.scm5.Name = "scm5"
        Me.scm5.Size = New System.Drawing.Size(204, 20)
        Me.scm5.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(365, 263)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Name"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(365, 204)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Name"
        '
        'name10
        '
        Me.name10.Location = New System.Drawing.Point(422, 260)
        Me.name10.Name = "name10"
        Me.name10.Size = New System.Drawing.Size(204, 20)
        Me.name10.TabIndex = 26
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(632, 282)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 22)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "Browse..."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(365, 287)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 13)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "main.scm"
        '
        'name9
        '
        Me.name9.Location = New System.Drawing.Point(422, 201)
        Me.name9.Name = "name9"
        Me.name9.Size = New System.Drawing.Size(204, 20)
        Me.name9.TabIndex = 27
        '
        'scm10
        '
        Me.scm10.Location = New System.Drawing.Point(422, 284)
        Me.scm10.Name = "scm10"
        Me.scm10.Size = New System.Drawing.Size(204, 20)
        Me.scm10.TabIndex = 20
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(632, 223)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 22)
        Me.Button16.TabIndex = 24
        Me.Button16.Text = "Browse..."
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(365, 228)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 13)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "main.scm"
        '
        'scm9
        '
        Me.scm9.Location = New System.Drawing.Point(422, 225)
        Me.scm9.Name = "scm9"
        Me.scm9.Size = New System.Drawing.Size(204, 20)
        Me.scm9.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(365, 142)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(365, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Name"
        '
        'name8
        '
        Me.name8.Location = New System.Drawing.Point(422, 139)
        Me.name8.Name = "name8"
        Me.name8.Size = New System.Drawing.Size(204, 20)
        Me.name8.TabIndex = 8
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(632, 161)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 22)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Browse..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(365, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(365, 166)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "main.scm"
        '
        'name7
        '
        Me.name7.Location = New System.Drawing.Point(422, 80)
        Me.name7.Name = "name7"
        Me.name7.Size = New System.Drawing.Size(204, 20)
        Me.name7.TabIndex = 8
        '
        'scm8
        '
        Me.scm8.Location = New System.Drawing.Point(422, 163)
        Me.scm8.Name = "scm8"
        Me.scm8.Size = New System.Drawing.Size(204, 20)
        Me.scm8.TabIndex = 5
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(632, 102)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 22)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Browse..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(365, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "main.scm"
        '
        'name6
        '
        Me.name6.Location = New System.Drawing.Point(422, 16)
        Me.name6.Name = "name6"
        Me.name6.Size = New System.Drawing.Size(204, 20)
        Me.name6.TabIndex = 8
        '
        'scm7
        '
        Me.scm7.Location = New System.Drawing.Point(422, 104)
        Me.scm7.Name = "scm7"
        Me.scm7.Size = New System.Drawing.Size(204, 20)
        Me.scm7.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(632, 38)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 22)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Browse..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'name4
        '
        Me.name4.Location = New System.Drawing.Point(63, 201)
        Me.name4.Name = "name4"
        Me.name4.Size = New System.Drawing.Size(204, 20)
        Me.name4.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(365, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "main.scm"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(273, 223)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 22)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Browse..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'scm6
        '
        Me.scm6.Location = New System.Drawing.Point(422, 40)
        Me.scm6.Name = "scm6"
        Me.scm6.Size = New System.Drawing.Size(204, 20)
        Me.scm6.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "main.scm"
        '
        'scm4
        '
        Me.scm4.Location = New System.Drawing.Point(63, 225)
        Me.scm4.Name = "scm4"
        Me.scm4.Size = New System.Drawing.Size(204, 20)
        Me.scm4.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Name"
        '
        'name3
        '
        Me.name3.Location = New System.Drawing.Point(63, 140)
        Me.name3.Name = "name3"
        Me.name3.Size = New System.Drawing.Size(204, 20)
        Me.name3.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(273, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 22)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Browse..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "main.scm"
        '
        'scm3
        '
        Me.scm3.Location = New System.Drawing.Point(63, 164)
        Me.scm3.Name = "scm3"
        Me.scm3.Size = New System.Drawing.Size(204, 20)
        Me.scm3.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Name"
        '
        'name2
        '
        Me.name2.Location = New System.Drawing.Point(63, 80)
        Me.name2.Name = "name2"
        Me.name2.Size = New System.Drawing.Size(204, 20)
        Me.name2.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(273, 102)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Browse..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "main.scm"
        '
        'scm2
        '
        Me.scm2.Location = New System.Drawing.Point(63, 104)
        Me.scm2.Name = "scm2"
        Me.scm2.Size = New System.Drawing.Size(204, 20)
        Me.scm2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Name"
        '
        'name1
        '
        Me.name1.Location = New System.Drawing.Point(63, 19)
        Me.name1.Name = "name1"
        Me.name1.Size = New System.Drawing.Size(204, 20)
        Me.name1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(273, 41)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 22)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Browse..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "main.scm"
        '
        'scm1
        '
        Me.scm1.Location = New System.Drawing.Point(63, 43)
        Me.scm1.Name = "scm1"
        Me.scm1.Size = New System.Drawing.Size(204, 20)
        Me.scm1.TabIndex = 0
        '
        'newfileswap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(747, 403)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "newfileswap"
        Me.Text = "New Fileswap"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents name8 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents name7 As System.Windows.Forms.TextBox
    Friend WithEvents scm8 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents name6 As System.Windows.Forms.TextBox
    Friend WithEvents scm7 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents name4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents scm6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents scm4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents name3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents scm3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents name2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents scm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents name1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents scm1 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents name5 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents scm5 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents name10 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents name9 As System.Windows.Forms.TextBox
    Friend WithEvents scm10 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents scm9 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
