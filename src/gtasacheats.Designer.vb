<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gtasacheats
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(897, 419)
        Me.SplitContainer1.SplitterDistance = 434
        Me.SplitContainer1.TabIndex = 9
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() { _
            "Description:" & vbTab & vbTab & vbTab & vbTab & vbTab & "Code:", _
            "Weapon Set 1, Thug's Tools" & vbTab & vbTab & vbTab & vbTab & "LXGIWYL", _
            "Weapon Set 2, Professional Tools" & vbTab & vbTab & vbTab & "KJKSZPJ", _
            "Weapon Set 3, Nutter Tools" & vbTab & vbTab & vbTab & vbTab & "UZUMYMW", _
            "Health, Armor, $250k " & vbTab & vbTab & vbTab & vbTab & "HESOYAM", _
            "Increase Wanted Level Two Stars " & vbTab & vbTab & vbTab & "OSRBLHH", _
            "Clear Wanted Level " & vbTab & vbTab & vbTab & vbTab & "ASNAEB", _
            "Infinite Ammo, No Reload " & vbTab & vbTab & vbTab & vbTab & "WANRLTW", _
            "Full Weapon Aiming While Driving " & vbTab & vbTab & vbTab & "OUIQDMW", _
            "Mega Jump " & vbTab & vbTab & vbTab & vbTab & vbTab & "LFGMHAL", _
            "Mega Punch " & vbTab & vbTab & vbTab & vbTab & vbTab & "IAVENJQ", _
            "Infinite Health " & vbTab & vbTab & vbTab & vbTab & vbTab & "BAGUVIX", _
            "Infinite Oxygen " & vbTab & vbTab & vbTab & vbTab & vbTab & "CVWKXAM", _
            "Never Wanted" & vbTab & vbTab & vbTab & vbTab & vbTab & "AEZAKMI", _
            "Six Star Wanted Level" & vbTab & vbTab & vbTab & vbTab & "LJSPQK", _
            "Never Get Hungry " & vbTab & vbTab & vbTab & vbTab & vbTab & "AEDUWNV", _
            "Hitman In All Weapon Stats " & vbTab & vbTab & vbTab & vbTab & "NCSGDAG", _
            "Max All Vehicle Skill Stats " & vbTab & vbTab & vbTab & vbTab & "VQIMAHA", _
            "Max Muscle " & vbTab & vbTab & vbTab & vbTab & vbTab & "JYSDSOD", _
            "Skinny " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "KVGYZQK", _
            "Fat " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "BTCDBCB", _
            "Have a bounty on your head " & vbTab & vbTab & vbTab & vbTab & "BAGOWPG", _
            "Slut Magnet " & vbTab & vbTab & vbTab & vbTab & vbTab & "BEKKNQV", _
            "Adrenaline Mode " & vbTab & vbTab & vbTab & vbTab & vbTab & "MUNASEF", _
            "Max Sex Appeal " & vbTab & vbTab & vbTab & vbTab & vbTab & "EHIBXQS", _
            "Max Respect " & vbTab & vbTab & vbTab & vbTab & vbTab & "OGXSDAG", _
            "Recruit Anyone (9mm) " & vbTab & vbTab & vbTab & vbTab & "SJMAHPE", _
            "Recruit Anyone (Rockets) " & vbTab & vbTab & vbTab & vbTab & "ZSOXFSQ", _
            "Suicide " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "SZCMAWO", _
            "Environment Codes Sunny Weather" & vbTab & vbTab & vbTab & "AFZLLQLL", _
            "Very Sunny Weather " & vbTab & vbTab & vbTab & vbTab & "ICIKPYH", _
            "Overcast Weather " & vbTab & vbTab & vbTab & vbTab & vbTab & "ALNSFMZO", _
            "Rainy Weather " & vbTab & vbTab & vbTab & vbTab & vbTab & "AUIFRVQS", _
            "Foggy Weather " & vbTab & vbTab & vbTab & vbTab & vbTab & "CFVFGMJ", _
            "Faster Clock " & vbTab & vbTab & vbTab & vbTab & vbTab & "YSOHNUL", _
            "Faster Gameplay " & vbTab & vbTab & vbTab & vbTab & vbTab & "PPGWJHT", _
            "Slower Gameplay " & vbTab & vbTab & vbTab & vbTab & vbTab & "LIYOAAY", _
            "Peds Attack Each Other, Get Golf Club " & vbTab & vbTab & vbTab & "AJLOJYQY", _
            "Everyone is armed " & vbTab & vbTab & vbTab & vbTab & vbTab & "FOOOXFT", _
            "Blow Up All Cars " & vbTab & vbTab & vbTab & vbTab & vbTab & "CPKTNWT", _
            "Invisible car " & vbTab & vbTab & vbTab & vbTab & vbTab & "XICWMD", _
            "All green lights " & vbTab & vbTab & vbTab & vbTab & vbTab & "ZEIIVG", _
            "Aggressive Drivers " & vbTab & vbTab & vbTab & vbTab & vbTab & "YLTEICZ", _
            "Pink traffic " & vbTab & vbTab & vbTab & vbTab & vbTab & "LLQPFBN", _
            "Black traffic " & vbTab & vbTab & vbTab & vbTab & vbTab & "IOWDLAC", _
            "Boats fly " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "AFSNMSMW", _
            "Elvis is Everywhere " & vbTab & vbTab & vbTab & vbTab & vbTab & "ASBHGRB", _
            "Peds Attack You " & vbTab & vbTab & vbTab & vbTab & vbTab & "BGLUAWML", _
            "Beach Party " & vbTab & vbTab & vbTab & vbTab & vbTab & "CIKGCGX", _
            "Gang Members Everywhere " & vbTab & vbTab & vbTab & vbTab & "MROEMZH", _
            "Gangs Control the Streets " & vbTab & vbTab & vbTab & vbTab & "BIFBUZZ", _
            "Ninja Theme " & vbTab & vbTab & vbTab & vbTab & vbTab & "AFPHULTL", _
            "Traffic is Cheap Cars" & vbTab & vbTab & vbTab & vbTab & "BGKGTJH", _
            "Traffic is Fast Cars " & vbTab & vbTab & vbTab & vbTab & vbTab & "GUSNHDE", _
            "Cars Fly " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RIPAZHA", _
            "Huge Bunny Hop " & vbTab & vbTab & vbTab & vbTab & vbTab & "JHJOECW", _
            "Cars Float Away When Hit " & vbTab & vbTab & vbTab & vbTab & "BSXSGGC", _
            "Always Midnight " & vbTab & vbTab & vbTab & vbTab & vbTab & "XJVSNAJ", _
            "Orange Sky 21:00 " & vbTab & vbTab & vbTab & vbTab & vbTab & "OFVIAC", _
            "Thunderstorm " & vbTab & vbTab & vbTab & vbTab & vbTab & "MGHXYRM", _
            "Sandstorm " & vbTab & vbTab & vbTab & vbTab & vbTab & "CWJXUOC", _
            "Riot Mode " & vbTab & vbTab & vbTab & vbTab & vbTab & "IOJUFZN", _
            "Funhouse Theme " & vbTab & vbTab & vbTab & vbTab & vbTab & "PRIEBJ", _
            "Reduced Traffic " & vbTab & vbTab & vbTab & vbTab & vbTab & "THGLOJ", _
            "Traffic is Country Vehicle " & vbTab & vbTab & vbTab & vbTab & "FVTMNBZ", _
            "Country Vehicles and Peds, Get ""Born 2 Truck"" Outfit " & vbTab & "BMTPWHR", _
            "Vehicle Cheats Spawn Limo " & vbTab & vbTab & vbTab & vbTab & "KRIJEBR", _
            "Spawn Monster Truck " & vbTab & vbTab & vbTab & vbTab & "MONSTERMASH", _
            "Spawn Dozer " & vbTab & vbTab & vbTab & vbTab & vbTab & "ITSALLBULL", _
            "Spawn Quad " & vbTab & vbTab & vbTab & vbTab & vbTab & "FOURWHEELFUN", _
            "Spawn Tanker Truck " & vbTab & vbTab & vbTab & vbTab & "AMOMHRER", _
            "Spawn Stunt Plane " & vbTab & vbTab & vbTab & vbTab & vbTab & "FLYINGTOSTUNT", _
            "Spawn Rhino " & vbTab & vbTab & vbTab & vbTab & vbTab & "AIWPRTON", _
            "Spawn Bloodring Banger " & vbTab & vbTab & vbTab & vbTab & "CQZIJMB", _
            "Spawn Rancher" & vbTab & vbTab & vbTab & vbTab & vbTab & "JQNTDMH", _
            "Spawn Racecar " & vbTab & vbTab & vbTab & vbTab & vbTab & "PDNEJOH", _
            "Spawn Racecar " & vbTab & vbTab & vbTab & vbTab & vbTab & "VPJTQWV", _
            "Spawn Romero " & vbTab & vbTab & vbTab & vbTab & vbTab & "AQTBCODX", _
            "Spawn Stretch " & vbTab & vbTab & vbTab & vbTab & vbTab & "KRIJEBR", _
            "Spawn Trashmaster " & vbTab & vbTab & vbTab & vbTab & "UBHYZHQ", _
            "Spawn Caddy " & vbTab & vbTab & vbTab & vbTab & vbTab & "RZHSUEW", _
            "Spawn Hydra " & vbTab & vbTab & vbTab & vbTab & vbTab & "JUMPJET", _
            "Spawn Vortex Hovercraft " & vbTab & vbTab & vbTab & vbTab & "KGGGDKP", _
            "Spawn Hunter " & vbTab & vbTab & vbTab & vbTab & vbTab & "OHDUDE", _
            "Perfect Handling" & vbTab & vbTab & vbTab & vbTab & vbTab & "PGGOMOY", _
            "Smash n' Boom " & vbTab & vbTab & vbTab & vbTab & vbTab & "JCNRUAD", _
            "All Cars Have Nitro" & vbTab & vbTab & vbTab & vbTab & " " & vbTab & "COXEFGU", _
            "Taxis Have Nitrous, L3 Bunny Hop " & vbTab & vbTab & vbTab & "VKYPQCF", _
            "Spawn Parachute " & vbTab & vbTab & vbTab & vbTab & vbTab & "AIYPWZQP", _
            "Spawn Jetpack " & vbTab & vbTab & vbTab & vbTab & vbTab & "YECGAA"})
        Me.ListBox1.Location = New System.Drawing.Point(24, 54)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(376, 316)
        Me.ListBox1.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(295, 26)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "CODED: These are random cheats made up of numbers and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "letters that ar" & _
            "e hard to remember:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() { _
            "Description:" & vbTab & vbTab & vbTab & vbTab & "Code:", _
            "Weapon Set 2, Professional Tools" & vbTab & vbTab & "PROFESSIONALSKIT", _
            "Sunny Weather" & vbTab & vbTab & vbTab & vbTab & "PLEASANTLYWARM", _
            "Very Sunny Weather" & vbTab & vbTab & vbTab & "TOODAMNHOT", _
            "Faster Gameplay" & vbTab & vbTab & vbTab & vbTab & "SPEEDITUP", _
            "Slower Gameplay" & vbTab & vbTab & vbTab & vbTab & "SLOWITDOWN", _
            "Spawn Racecar" & vbTab & vbTab & vbTab & vbTab & "VROCKPOKEY", _
            "Spawn Romero" & vbTab & vbTab & vbTab & vbTab & "WHERESTHEFUNERAL", _
            "Spawn Stretch" & vbTab & vbTab & vbTab & vbTab & "CELEBRITYSTATUS", _
            "Spawn Trashmaster" & vbTab & vbTab & vbTab & "TRUEGRIME", _
            "Invisible car" & vbTab & vbTab & vbTab & vbTab & "WHEELSONLYPLEASE", _
            "Perfect Handling" & vbTab & vbTab & vbTab & vbTab & "STICKLIKEGLUE", _
            "Suicide" & vbTab & vbTab & vbTab & vbTab & vbTab & "GOODBYECRUELWORLD", _
            "Boats Fly" & vbTab & vbTab & vbTab & vbTab & vbTab & "FLYINGFISH", _
            "Max Muscle" & vbTab & vbTab & vbTab & vbTab & "BUFFMEUP", _
            "Elvis is Everywhere" & vbTab & vbTab & vbTab & vbTab & "BLUESUEDESHOES", _
            "Gang Members Everywhere" & vbTab & vbTab & vbTab & "ONLYHOMIESALLOWED", _
            "Gangs Control the Streets" & vbTab & vbTab & vbTab & "BIFBUZZ", _
            "Ninja Theme" & vbTab & vbTab & vbTab & vbTab & "NINJATOWN", _
            "Traffic is Cheap Cars" & vbTab & vbTab & vbTab & "EVERYONEISPOOR", _
            "Traffic is Fast Cars" & vbTab & vbTab & vbTab & vbTab & "EVERYONEISRICH", _
            "Huge Bunny Hop" & vbTab & vbTab & vbTab & vbTab & "CJPHONEHOME", _
            "Spawn Dozer" & vbTab & vbTab & vbTab & vbTab & "ITSALLBULL", _
            "Spawn Stunt Plane" & vbTab & vbTab & vbTab & vbTab & "FLYINGTOSTUNT", _
            "Spawn Quad" & vbTab & vbTab & vbTab & vbTab & "FOURWHEELFUN", _
            "Spawn Hunter" & vbTab & vbTab & vbTab & vbTab & "OHDUDE", _
            "Max All Vehicle Skill Stats" & vbTab & vbTab & vbTab & "NATURALTALENT", _
            "Hitman In All Weapon Stats" & vbTab & vbTab & vbTab & "PROFESSIONALKILLER", _
            "Max Sex Appeal" & vbTab & vbTab & vbTab & vbTab & "HELLOLADIES", _
            "Max Respect" & vbTab & vbTab & vbTab & vbTab & "WORSHIPME", _
            "Recruit Anyone (Rockets)" & vbTab & vbTab & vbTab & "ROCKETMAYHEM", _
            "Reduced Traffic" & vbTab & vbTab & vbTab & vbTab & "GHOSTTOWN", _
            "Infinite Ammo, No Reload" & vbTab & vbTab & vbTab & "FULLCLIP", _
            "Funhouse Theme" & vbTab & vbTab & vbTab & vbTab & "CRAZYTOWN", _
            "Chaos Mode" & vbTab & vbTab & vbTab & vbTab & "STATEOFEMERGENCY", _
            "Have Jetpack" & vbTab & vbTab & vbTab & vbTab & "ROCKETMAN", _
            "Six Star Wanted Level" & vbTab & vbTab & vbTab & "BRINGITON", _
            "Mega Jump" & vbTab & vbTab & vbTab & vbTab & "KANGAROO", _
            "Thunderstorm" & vbTab & vbTab & vbTab & vbTab & "SCOTTISHSUMMER", _
            "Always Midnight" & vbTab & vbTab & vbTab & vbTab & "NIGHTPROWLER", _
            "Cars Float Away When Hit" & vbTab & vbTab & vbTab & "BUBBLECARS", _
            "Spawn Hydra" & vbTab & vbTab & vbTab & vbTab & "JUMPJET", _
            "All Cars Have Nitro" & vbTab & vbTab & vbTab & vbTab & "SPEEDFREAK", _
            "Spawn Monster " & vbTab & vbTab & vbTab & vbTab & "MONSTERMASH", _
            "No Wanted Level" & vbTab & vbTab & vbTab & vbTab & "TESTEDUCATIONALSKILLS"})
        Me.ListBox2.Location = New System.Drawing.Point(33, 54)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(396, 316)
        Me.ListBox2.TabIndex = 16
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(283, 380)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(39, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(519, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 26)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "NORMAL: These are words they do the same as the one on your left, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "they are just ea" & _
            "sier to remember:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gtasacheats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 419)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gtasacheats"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GTA San Andreas Cheats"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
