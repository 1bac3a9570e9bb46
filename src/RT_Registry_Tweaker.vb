Imports Microsoft.Win32



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RT_Registry_Tweaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as the IContainer interface, so any container implementation can be assigned. It is
    ''' Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbo_taskbarbutton = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbo_Startmenuaction = New System.Windows.Forms.ComboBox
        Me.CheckBox166 = New System.Windows.Forms.CheckBox
        Me.CheckBox167 = New System.Windows.Forms.CheckBox
        Me.CheckBox168 = New System.Windows.Forms.CheckBox
        Me.CheckBox169 = New System.Windows.Forms.CheckBox
        Me.CheckBox170 = New System.Windows.Forms.CheckBox
        Me.CheckBox171 = New System.Windows.Forms.CheckBox
        Me.CheckBox172 = New System.Windows.Forms.CheckBox
        Me.CheckBox173 = New System.Windows.Forms.CheckBox
        Me.CheckBox174 = New System.Windows.Forms.CheckBox
        Me.CheckBox175 = New System.Windows.Forms.CheckBox
        Me.CheckBox176 = New System.Windows.Forms.CheckBox
        Me.CheckBox177 = New System.Windows.Forms.CheckBox
        Me.CheckBox178 = New System.Windows.Forms.CheckBox
        Me.CheckBox179 = New System.Windows.Forms.CheckBox
        Me.CheckBox180 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbo_display = New System.Windows.Forms.ComboBox
        Me.btn_Apply = New System.Windows.Forms.Button
        Me.btn_Reset = New System.Windows.Forms.Button
        Me.btn_About = New System.Windows.Forms.Button
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox22)
        Me.GroupBox3.Controls.Add(Me.CheckBox23)
        Me.GroupBox3.Controls.Add(Me.CheckBox24)
        Me.GroupBox3.Controls.Add(Me.CheckBox25)
        Me.GroupBox3.Controls.Add(Me.CheckBox26)
        Me.GroupBox3.Controls.Add(Me.CheckBox28)
        Me.GroupBox3.Controls.Add(Me.CheckBox29)
        Me.GroupBox3.Controls.Add(Me.CheckBox31)
        Me.GroupBox3.Controls.Add(Me.CheckBox32)
        Me.GroupBox3.Controls.Add(Me.CheckBox33)
        Me.GroupBox3.Controls.Add(Me.CheckBox34)
        Me.GroupBox3.Controls.Add(Me.CheckBox36)
        Me.GroupBox3.Controls.Add(Me.CheckBox38)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 440)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Desktop"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox22.TabIndex = 0
        Me.CheckBox22.Text = "Personalization"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox23.TabIndex = 1
        Me.CheckBox23.Text = "Allow change desktop background"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox24.TabIndex = 2
        Me.CheckBox24.Text = "Font Smoothing"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox25.TabIndex = 3
        Me.CheckBox25.Text = "Tool tips"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(10, 116)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox26.TabIndex = 4
        Me.CheckBox26.Text = "Menu Show Delay"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(10, 140)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox28.TabIndex = 5
        Me.CheckBox28.Text = "Auto EndTask"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(10, 164)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox29.TabIndex = 6
        Me.CheckBox29.Text = "Application TimeOut"
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox31.TabIndex = 7
        Me.CheckBox31.Text = "Wait to Kill Application TimeOut"
        '
        'CheckBox32
        '
        Me.CheckBox32.Location = New System.Drawing.Point(10, 212)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox32.TabIndex = 8
        Me.CheckBox32.Text = "Lowlevel Hooks TimeOut"
        '
        'CheckBox33
        '
        Me.CheckBox33.Location = New System.Drawing.Point(10, 236)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox33.TabIndex = 9
        Me.CheckBox33.Text = "Show Hidden Wallpapers and Themes"
        '
        'CheckBox34
        '
        Me.CheckBox34.Location = New System.Drawing.Point(10, 260)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox34.TabIndex = 10
        Me.CheckBox34.Text = "Paint Desktop Version"
        '
        'CheckBox36
        '
        Me.CheckBox36.Location = New System.Drawing.Point(10, 284)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox36.TabIndex = 11
        Me.CheckBox36.Text = "Show Desktop Icons"
        '
        'CheckBox38
        '
        Me.CheckBox38.Location = New System.Drawing.Point(10, 308)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox38.TabIndex = 12
        Me.CheckBox38.Text = "Welcome Center"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox11)
        Me.GroupBox5.Controls.Add(Me.CheckBox12)
        Me.GroupBox5.Controls.Add(Me.CheckBox14)
        Me.GroupBox5.Controls.Add(Me.CheckBox15)
        Me.GroupBox5.Controls.Add(Me.CheckBox17)
        Me.GroupBox5.Controls.Add(Me.CheckBox18)
        Me.GroupBox5.Controls.Add(Me.CheckBox19)
        Me.GroupBox5.Controls.Add(Me.CheckBox20)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.cbo_taskbarbutton)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.cbo_Startmenuaction)
        Me.GroupBox5.Location = New System.Drawing.Point(244, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(340, 440)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Taskbar and Start Menu"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.Text = "Disable recently opened programs in the start menu"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox12.TabIndex = 1
        Me.CheckBox12.Text = "Disable recently opened items in the start menu and taskbar"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox14.TabIndex = 2
        Me.CheckBox14.Text = "Unlock the taskbar"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox15.TabIndex = 3
        Me.CheckBox15.Text = "Disable Taskbar animations"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(10, 116)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox17.TabIndex = 4
        Me.CheckBox17.Text = "Use small icons"
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(10, 140)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox18.TabIndex = 5
        Me.CheckBox18.Text = "Show run on start menu"
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(10, 164)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox19.TabIndex = 6
        Me.CheckBox19.Text = "Show start menu Administrative tools"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(320, 17)
        Me.CheckBox20.TabIndex = 7
        Me.CheckBox20.Text = "Disable Aero peek"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Taskbar buttons"
        '
        'cbo_taskbarbutton
        '
        Me.cbo_taskbarbutton.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_taskbarbutton.Items.AddRange(New Object() {"Always combine, hide labels", "Combine when taskbar is full", "Never combine"})
        Me.cbo_taskbarbutton.Location = New System.Drawing.Point(10, 234)
        Me.cbo_taskbarbutton.Name = "cbo_taskbarbutton"
        Me.cbo_taskbarbutton.Size = New System.Drawing.Size(180, 21)
        Me.cbo_taskbarbutton.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Power button action"
        '
        'cbo_Startmenuaction
        '
        Me.cbo_Startmenuaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Startmenuaction.Items.AddRange(New Object() {"Shut down", "Switch user", "Log off", "Lock", "Restart", "Sleep"})
        Me.cbo_Startmenuaction.Location = New System.Drawing.Point(10, 282)
        Me.cbo_Startmenuaction.Name = "cbo_Startmenuaction"
        Me.cbo_Startmenuaction.Size = New System.Drawing.Size(180, 21)
        Me.cbo_Startmenuaction.TabIndex = 11
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBox166)
        Me.GroupBox12.Controls.Add(Me.CheckBox167)
        Me.GroupBox12.Controls.Add(Me.CheckBox168)
        Me.GroupBox12.Controls.Add(Me.CheckBox169)
        Me.GroupBox12.Controls.Add(Me.CheckBox170)
        Me.GroupBox12.Controls.Add(Me.CheckBox171)
        Me.GroupBox12.Controls.Add(Me.CheckBox172)
        Me.GroupBox12.Controls.Add(Me.CheckBox173)
        Me.GroupBox12.Controls.Add(Me.CheckBox174)
        Me.GroupBox12.Controls.Add(Me.CheckBox175)
        Me.GroupBox12.Controls.Add(Me.CheckBox176)
        Me.GroupBox12.Controls.Add(Me.CheckBox177)
        Me.GroupBox12.Controls.Add(Me.CheckBox178)
        Me.GroupBox12.Controls.Add(Me.CheckBox179)
        Me.GroupBox12.Controls.Add(Me.CheckBox180)
        Me.GroupBox12.Controls.Add(Me.Label5)
        Me.GroupBox12.Controls.Add(Me.cbo_display)
        Me.GroupBox12.Location = New System.Drawing.Point(596, 12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 440)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Media Center"
        '
        'CheckBox166
        '
        Me.CheckBox166.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox166.TabIndex = 0
        Me.CheckBox166.Text = "Disable Startup Animation"
        '
        'CheckBox167
        '
        Me.CheckBox167.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox167.TabIndex = 1
        Me.CheckBox167.Text = "Disable Startup Sound"
        '
        'CheckBox168
        '
        Me.CheckBox168.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox168.TabIndex = 2
        Me.CheckBox168.Text = "Disable Background Animation"
        '
        'CheckBox169
        '
        Me.CheckBox169.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox169.TabIndex = 3
        Me.CheckBox169.Text = "Disable Animations"
        '
        'CheckBox170
        '
        Me.CheckBox170.Location = New System.Drawing.Point(10, 116)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox170.TabIndex = 4
        Me.CheckBox170.Text = "NTSC Video Mode"
        '
        'CheckBox171
        '
        Me.CheckBox171.Location = New System.Drawing.Point(10, 140)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox171.TabIndex = 5
        Me.CheckBox171.Text = "Explorer Always Ontop"
        '
        'CheckBox172
        '
        Me.CheckBox172.Location = New System.Drawing.Point(10, 164)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox172.TabIndex = 6
        Me.CheckBox172.Text = "Disable Sound Effects"
        '
        'CheckBox173
        '
        Me.CheckBox173.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox173.TabIndex = 7
        Me.CheckBox173.Text = "high Contrastmode"
        '
        'CheckBox174
        '
        Me.CheckBox174.Location = New System.Drawing.Point(10, 212)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox174.TabIndex = 8
        Me.CheckBox174.Text = "Disable Auto SlidShow"
        '
        'CheckBox175
        '
        Me.CheckBox175.Location = New System.Drawing.Point(10, 236)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox175.TabIndex = 9
        Me.CheckBox175.Text = "Auto Start Live TV"
        '
        'CheckBox176
        '
        Me.CheckBox176.Location = New System.Drawing.Point(10, 260)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox176.TabIndex = 10
        Me.CheckBox176.Text = "Zoom Mode Video"
        '
        'CheckBox177
        '
        Me.CheckBox177.Location = New System.Drawing.Point(10, 284)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox177.TabIndex = 11
        Me.CheckBox177.Text = "Zoom Mode Tv"
        '
        'CheckBox178
        '
        Me.CheckBox178.Location = New System.Drawing.Point(10, 308)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox178.TabIndex = 12
        Me.CheckBox178.Text = "Zoom Mode DVD"
        '
        'CheckBox179
        '
        Me.CheckBox179.Location = New System.Drawing.Point(10, 332)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox179.TabIndex = 13
        Me.CheckBox179.Text = "Skip Default Shell Check"
        '
        'CheckBox180
        '
        Me.CheckBox180.Location = New System.Drawing.Point(10, 356)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox180.TabIndex = 14
        Me.CheckBox180.Text = "Show On Screen Keyboard"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 386)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Display"
        '
        'cbo_display
        '
        Me.cbo_display.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_display.Items.AddRange(New Object() {"Monitor", "Flat Panel", "Television", "Projector", "Built-in Display"})
        Me.cbo_display.Location = New System.Drawing.Point(10, 402)
        Me.cbo_display.Name = "cbo_display"
        Me.cbo_display.Size = New System.Drawing.Size(180, 21)
        Me.cbo_display.TabIndex = 16
        '
        'btn_Apply
        '
        Me.btn_Apply.Location = New System.Drawing.Point(478, 460)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(75, 23)
        Me.btn_Apply.TabIndex = 3
        Me.btn_Apply.Text = "Apply"
        '
        'btn_Reset
        '
        Me.btn_Reset.Location = New System.Drawing.Point(559, 460)
        Me.btn_Reset.Name = "btn_Reset"
        Me.btn_Reset.Size = New System.Drawing.Size(75, 23)
        Me.btn_Reset.TabIndex = 4
        Me.btn_Reset.Text = "Reset"
        '
        'btn_About
        '
        Me.btn_About.Location = New System.Drawing.Point(640, 460)
        Me.btn_About.Name = "btn_About"
        Me.btn_About.Size = New System.Drawing.Size(75, 23)
        Me.btn_About.TabIndex = 5
        Me.btn_About.Text = "About"
        '
        'btn_Exit
        '
        Me.btn_Exit.Location = New System.Drawing.Point(721, 460)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(75, 23)
        Me.btn_Exit.TabIndex = 6
        Me.btn_Exit.Text = "Exit"
        '
        'RT_Registry_Tweaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 495)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.btn_Apply)
        Me.Controls.Add(Me.btn_Reset)
        Me.Controls.Add(Me.btn_About)
        Me.Controls.Add(Me.btn_Exit)
        Me.Name = "RT_Registry_Tweaker"
        Me.Text = "RT Registry Tweaker"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses on these fields. Assigning a new
    ''' control to one of them detaches those handlers from the old instance and attaches them to
    ''' the new one. Renaming a field means renaming every Handles clause and reference that uses
    ''' it. Friend makes each control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' InitializeComponent creates no GroupBox1 or GroupBox2, so both hold Nothing until other code
    ''' assigns them. Until then a Handles clause naming either has no instance to listen to, and
    ''' reading any of their properties throws NullReferenceException.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Every number from CheckBox1 to CheckBox184 has a field, but the declarations do not follow
    ''' numeric order. Do not read anything about layout or grouping from where a box is declared.
    ''' </summary>
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox1 to CheckBox10 are not created by InitializeComponent either. Code that reads
    ''' Checked on them must run only after each field has been given an instance.
    ''' </summary>
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox9 is declared, but InitializeComponent neither creates it nor adds it to
    ''' Me.Controls. Nothing by this name appears on the form unless other code does both.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox123 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox10, CheckBox131 to CheckBox140 and CheckBox142 get no instance in
    ''' InitializeComponent, so check for Nothing before touching them.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox12 is created with the title "Media Center", placed at (596, 12) and sized 200 by
    ''' 440. Its right edge at 796 leaves 12 pixels to the 808-wide client area, matching the
    ''' 12-pixel left margin of GroupBox3. Its layout is suspended while CheckBox166 to CheckBox180,
    ''' Label5 and cbo_display are added and resumed afterwards, so further children belong between
    ''' those two calls.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fifteen boxes in GroupBox12 are stacked 24 pixels apart from y = 20, with TabIndex
    ''' running 0 to 14 from CheckBox166 upward. CheckBox180 is last at 20 + 14 × 24 = 356.
    ''' Inserting a box means shifting every later Location and TabIndex by hand.
    ''' </summary>
    Friend WithEvents CheckBox180 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox179 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox178 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox177 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox176 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox175 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox174 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox173 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox172 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox171 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox170 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox169 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox168 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox167 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox166 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The four buttons share y = 460, a width of 75 and a step of 81 pixels (75 plus a 6-pixel
    ''' gap): btn_Apply at 478, btn_Reset at 559, btn_About at 640 and btn_Exit at 721, whose right
    ''' edge at 796 lines up with GroupBox12. Their form-level TabIndex values 3 to 6 follow the
    ''' three group boxes at 0 to 2. InitializeComponent attaches no Click handler to any of them.
    ''' </summary>
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_Reset As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    ''' <summary>
    ''' InitializeComponent does not create GroupBox11 or CheckBox143 to CheckBox165.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox165 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox164 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox163 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox162 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox161 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox160 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox159 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox158 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox157 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox156 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox155 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox154 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox153 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox152 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox151 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox150 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox149 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox148 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox4 and CheckBox40 to CheckBox77 likewise have no instance after InitializeComponent
    ''' runs.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox3, titled "Desktop", is the form's first child at TabIndex 0, placed at (12, 12) and
    ''' sized 220 by 440. GroupBox5 starts at x = 244, which is 12 + 220 plus a 12-pixel gap. Its
    ''' thirteen boxes sit 24 pixels apart from y = 20, so the last one, CheckBox38, is at 20 + 12 ×
    ''' 24 = 308 with TabIndex 12. The numbers 27, 30, 35 and 37 do not occur in this group.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox5, titled "Taskbar and Start Menu", sits at (244, 12) with a size of 340 by 440 and
    ''' TabIndex 1. It is wider than GroupBox3 (220) and GroupBox12 (200) so that its longer texts
    ''' fit in 320-pixel boxes. CheckBox11 to CheckBox20, without 13 and 16, fill y = 20 to 188 in
    ''' 24-pixel steps with TabIndex 0 to 7. Label2, cbo_taskbarbutton, Label3 and
    ''' cbo_Startmenuaction continue below them at TabIndex 8 to 11.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox8, GroupBox13 and CheckBox92 to CheckBox114 are declared only; InitializeComponent
    ''' gives them no instance.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox7, GroupBox6 and CheckBox78 to CheckBox91 are also left unassigned by
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' btn_ChangeServices and Label1 are not created in InitializeComponent. A handler declared
    ''' with Handles btn_ChangeServices.Click does not fire until a Button is assigned to this
    ''' field.
    ''' </summary>
    Friend WithEvents btn_ChangeServices As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox with no selection reports SelectedIndex -1 and SelectedItem Nothing. Code that
    ''' turns cbo_Controlpanelview, cbo_taskbarbutton, cbo_Startmenuaction, cbo_Recentitems or
    ''' cbo_display into a setting has to handle that case as well as the listed items.
    ''' </summary>
    Friend WithEvents cbo_Controlpanelview As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' DropDownList limits the user to the listed entries, so while Items is unchanged
    ''' SelectedIndex ranges from -1 to 2. Index 0 is "Always combine, hide labels", 1 is "Combine
    ''' when taskbar is full" and 2 is "Never combine". Reordering the Items array changes which
    ''' setting each index stands for.
    ''' </summary>
    Friend WithEvents cbo_taskbarbutton As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Label2 has AutoSize on, so the 120 by 13 size given in InitializeComponent gives way to the
    ''' measured size of its text. The same holds for Label3 and Label5.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbo_Startmenuaction, shown under the caption "Power button action", holds six entries, from
    ''' index 0 "Shut down" to index 5 "Sleep". DropDownList allows no typed text, so an index
    ''' outside -1 to 5 can only arise if code changes Items.
    ''' </summary>
    Friend WithEvents cbo_Startmenuaction As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox14, GroupBox15, CheckBox13, 16, 21, 27, 30, 35 and 37, Label4 and cbo_Recentitems
    ''' get no instance in InitializeComponent, so each is Nothing until other code assigns it.
    ''' </summary>
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbo_Recentitems As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Label5 sits at y = 386, 30 pixels below CheckBox180, and cbo_display sits at y = 402. The
    ''' combo box's bottom edge at 402 + 21 = 423 stays inside the 440-high GroupBox12.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbo_display offers five entries, from index 0 "Monitor" to index 4 "Built-in Display". A new
    ''' entry has to be added to the Items array in InitializeComponent, and any code that maps the
    ''' index to a setting must cover it too.
    ''' </summary>
    Friend WithEvents cbo_display As System.Windows.Forms.ComboBox
    Friend WithEvents btn_About As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox124 and CheckBox39 have no instance after InitializeComponent.
    ''' </summary>
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox36 ("Show Desktop Icons", TabIndex 11) and CheckBox31 ("Wait to Kill Application
    ''' TimeOut", TabIndex 7) are created and placed in GroupBox3, even though they are declared
    ''' apart from the rest of that group.
    ''' </summary>
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox125, 126, 129 and 141 and CheckBox181 to CheckBox184 are not created in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox184 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox183 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox182 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox181 As System.Windows.Forms.CheckBox

#Region "Global Variable declaration for Default assignments to controls and array with Registry path"

#Region "Global Variables"

    ''' <summary>
    ''' These eight tables are Public and none is created here, so each stays Nothing until
    ''' something assigns it. Any lookup before that throws NullReferenceException. Hashtable keys
    ''' and values are Object, so typed use needs a cast. Reading a missing key returns Nothing
    ''' rather than throwing. Add with a duplicate key throws ArgumentException, while assigning
    ''' through the indexer replaces the old value. A key of Nothing throws ArgumentNullException.
    ''' </summary>
    Public ht_RegServices As Hashtable
    ''' <summary>
    ''' Hashtable is not generic and enumerates its entries in no fixed order. Code that walks one
    ''' of these tables with For Each cannot rely on the order in which keys were added.
    ''' </summary>
    Public ht_Explorer_View As Hashtable
    Public ht_Explorer_VE As Hashtable
    Public ht_InternetExplorer As Hashtable
    Public ht_System As Hashtable
    Public ht_Desktop As Hashtable
    Public ht_MediaCenter As Hashtable
    Public ht_TakeOwnRg As Hashtable
    ''' <summary>
    ''' Dim at class level makes this field Private, and every method of the form shares this one
    ''' field. RegistryKey holds an open handle and implements IDisposable. Close or dispose the key
    ''' already held before assigning another one, or the earlier handle stays open until the
    ''' garbage collector finalizes it.
    ''' </summary>
    Dim registrykey1 As RegistryKey

#End Region

#End Region

End Class
