<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.first = New System.Windows.Forms.TextBox
        Me.fifth = New System.Windows.Forms.TextBox
        Me.fourth = New System.Windows.Forms.TextBox
        Me.third = New System.Windows.Forms.TextBox
        Me.second = New System.Windows.Forms.TextBox
        Me.xml = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.file_name = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.nineth = New System.Windows.Forms.TextBox
        Me.eighth = New System.Windows.Forms.TextBox
        Me.seventh = New System.Windows.Forms.TextBox
        Me.sixth = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.save_login = New System.Windows.Forms.CheckBox
        Me.connection_mode = New System.Windows.Forms.CheckBox
        Me.auto_switch = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.nonbroadcast = New System.Windows.Forms.RadioButton
        Me.broadcast = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.aes = New System.Windows.Forms.RadioButton
        Me.tkip = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.wpa2 = New System.Windows.Forms.RadioButton
        Me.wpa = New System.Windows.Forms.RadioButton
        Me.ssid = New System.Windows.Forms.TextBox
        Me.profile_name = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'first
        '
        Me.first.Location = New System.Drawing.Point(599, 453)
        Me.first.Multiline = True
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(100, 20)
        Me.first.TabIndex = 9
        Me.first.Text = "<?xml version=""1.0""?>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<WLANProfile xmlns=""http://www.microsoft.com/networking/WLAN/profile/v1"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<name>"
        Me.first.Visible = False
        '
        'fifth
        '
        Me.fifth.Location = New System.Drawing.Point(599, 557)
        Me.fifth.Multiline = True
        Me.fifth.Name = "fifth"
        Me.fifth.Size = New System.Drawing.Size(100, 20)
        Me.fifth.TabIndex = 10
        Me.fifth.Text = "</connectionMode>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<autoSwitch>"
        Me.fifth.Visible = False
        '
        'fourth
        '
        Me.fourth.Location = New System.Drawing.Point(599, 531)
        Me.fourth.Multiline = True
        Me.fourth.Name = "fourth"
        Me.fourth.Size = New System.Drawing.Size(100, 20)
        Me.fourth.TabIndex = 11
        Me.fourth.Text = "</nonBroadcast>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "</SSIDConfig>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<connectionType>ESS</c" & _
            "onnectionType>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<connectionMode>"
        Me.fourth.Visible = False
        '
        'third
        '
        Me.third.Location = New System.Drawing.Point(599, 505)
        Me.third.Multiline = True
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(100, 20)
        Me.third.TabIndex = 12
        Me.third.Text = "</name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "</SSID>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<nonBroadcast>"
        Me.third.Visible = False
        '
        'second
        '
        Me.second.Location = New System.Drawing.Point(599, 479)
        Me.second.Multiline = True
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(100, 20)
        Me.second.TabIndex = 13
        Me.second.Text = "</name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<SSIDConfig>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<SSID>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<name>"
        Me.second.Visible = False
        '
        'xml
        '
        Me.xml.Location = New System.Drawing.Point(663, 158)
        Me.xml.Multiline = True
        Me.xml.Name = "xml"
        Me.xml.Size = New System.Drawing.Size(100, 20)
        Me.xml.TabIndex = 14
        Me.xml.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.file_name)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 551)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(491, 119)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Step 2: Import Profile"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(249, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Location of profile to import into Windows:"
        '
        'file_name
        '
        Me.file_name.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.file_name.Location = New System.Drawing.Point(14, 46)
        Me.file_name.Name = "file_name"
        Me.file_name.Size = New System.Drawing.Size(402, 21)
        Me.file_name.TabIndex = 31
        Me.file_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(422, 45)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 23)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(183, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 23)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Import"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'nineth
        '
        Me.nineth.Location = New System.Drawing.Point(716, 531)
        Me.nineth.Multiline = True
        Me.nineth.Name = "nineth"
        Me.nineth.Size = New System.Drawing.Size(100, 20)
        Me.nineth.TabIndex = 19
        Me.nineth.Text = resources.GetString("nineth.Text")
        Me.nineth.Visible = False
        '
        'eighth
        '
        Me.eighth.Location = New System.Drawing.Point(719, 505)
        Me.eighth.Multiline = True
        Me.eighth.Name = "eighth"
        Me.eighth.Size = New System.Drawing.Size(100, 20)
        Me.eighth.TabIndex = 20
        Me.eighth.Text = "</encryption>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<useOneX>true</useOneX>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "</authEncryption>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<PMKCacheM" & _
            "ode>enabled</PMKCacheMode>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<OneX xmlns=""http://www.microsoft.com/networking/OneX/v1"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<cacheUserData>"
        Me.eighth.Visible = False
        '
        'seventh
        '
        Me.seventh.Location = New System.Drawing.Point(719, 479)
        Me.seventh.Multiline = True
        Me.seventh.Name = "seventh"
        Me.seventh.Size = New System.Drawing.Size(100, 20)
        Me.seventh.TabIndex = 21
        Me.seventh.Text = "</authentication>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<encryption>"
        Me.seventh.Visible = False
        '
        'sixth
        '
        Me.sixth.Location = New System.Drawing.Point(726, 453)
        Me.sixth.Multiline = True
        Me.sixth.Name = "sixth"
        Me.sixth.Size = New System.Drawing.Size(100, 20)
        Me.sixth.TabIndex = 22
        Me.sixth.Text = "</autoSwitch>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "<MSM>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<security>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<authEncryption>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "<authentication>"
        Me.sixth.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(191, 69)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(153, 16)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AuthenticateMyWiFi™"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(491, 70)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "xml"
        Me.OpenFileDialog1.Filter = "XML Files|*.xml"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.save_login)
        Me.GroupBox5.Controls.Add(Me.connection_mode)
        Me.GroupBox5.Controls.Add(Me.auto_switch)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.ssid)
        Me.GroupBox5.Controls.Add(Me.profile_name)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(14, 166)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(491, 379)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Step 1: Create Profile"
        '
        'save_login
        '
        Me.save_login.AutoSize = True
        Me.save_login.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save_login.Location = New System.Drawing.Point(37, 306)
        Me.save_login.Name = "save_login"
        Me.save_login.Size = New System.Drawing.Size(381, 17)
        Me.save_login.TabIndex = 51
        Me.save_login.Text = "Save login credentials to Windows for subsequent connections"
        Me.save_login.UseVisualStyleBackColor = True
        '
        'connection_mode
        '
        Me.connection_mode.AutoSize = True
        Me.connection_mode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_mode.Location = New System.Drawing.Point(37, 257)
        Me.connection_mode.Name = "connection_mode"
        Me.connection_mode.Size = New System.Drawing.Size(325, 17)
        Me.connection_mode.TabIndex = 50
        Me.connection_mode.Text = "Connect automatically when this network is in range"
        Me.connection_mode.UseVisualStyleBackColor = True
        '
        'auto_switch
        '
        Me.auto_switch.AutoSize = True
        Me.auto_switch.Enabled = False
        Me.auto_switch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auto_switch.Location = New System.Drawing.Point(37, 282)
        Me.auto_switch.Name = "auto_switch"
        Me.auto_switch.Size = New System.Drawing.Size(307, 17)
        Me.auto_switch.TabIndex = 49
        Me.auto_switch.Text = "Connect to a more preferred network if available"
        Me.auto_switch.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(30, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Connection Settings:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(230, 345)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "OR"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(266, 339)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 23)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Create and Import"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "SSID Broadcasting"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nonbroadcast)
        Me.GroupBox3.Controls.Add(Me.broadcast)
        Me.GroupBox3.Location = New System.Drawing.Point(148, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(242, 43)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        '
        'nonbroadcast
        '
        Me.nonbroadcast.AutoSize = True
        Me.nonbroadcast.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nonbroadcast.Location = New System.Drawing.Point(68, 16)
        Me.nonbroadcast.Name = "nonbroadcast"
        Me.nonbroadcast.Size = New System.Drawing.Size(167, 17)
        Me.nonbroadcast.TabIndex = 1
        Me.nonbroadcast.Text = "No, it's a hidden network"
        Me.nonbroadcast.UseVisualStyleBackColor = True
        '
        'broadcast
        '
        Me.broadcast.AutoSize = True
        Me.broadcast.Checked = True
        Me.broadcast.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.broadcast.Location = New System.Drawing.Point(12, 16)
        Me.broadcast.Name = "broadcast"
        Me.broadcast.Size = New System.Drawing.Size(45, 17)
        Me.broadcast.TabIndex = 0
        Me.broadcast.TabStop = True
        Me.broadcast.Text = "Yes"
        Me.broadcast.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(91, 339)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 23)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Just Create"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Network Name (SSID)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(68, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Encryption"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Authentication"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(55, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Profile Name"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.aes)
        Me.GroupBox2.Controls.Add(Me.tkip)
        Me.GroupBox2.Location = New System.Drawing.Point(148, 173)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(131, 43)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        '
        'aes
        '
        Me.aes.AutoSize = True
        Me.aes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aes.Location = New System.Drawing.Point(68, 16)
        Me.aes.Name = "aes"
        Me.aes.Size = New System.Drawing.Size(48, 17)
        Me.aes.TabIndex = 1
        Me.aes.Text = "AES"
        Me.aes.UseVisualStyleBackColor = True
        '
        'tkip
        '
        Me.tkip.AutoSize = True
        Me.tkip.Checked = True
        Me.tkip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkip.Location = New System.Drawing.Point(12, 16)
        Me.tkip.Name = "tkip"
        Me.tkip.Size = New System.Drawing.Size(52, 17)
        Me.tkip.TabIndex = 0
        Me.tkip.TabStop = True
        Me.tkip.Text = "TKIP"
        Me.tkip.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.wpa2)
        Me.GroupBox1.Controls.Add(Me.wpa)
        Me.GroupBox1.Location = New System.Drawing.Point(148, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 43)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        '
        'wpa2
        '
        Me.wpa2.AutoSize = True
        Me.wpa2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wpa2.Location = New System.Drawing.Point(68, 16)
        Me.wpa2.Name = "wpa2"
        Me.wpa2.Size = New System.Drawing.Size(58, 17)
        Me.wpa2.TabIndex = 1
        Me.wpa2.Text = "WPA2"
        Me.wpa2.UseVisualStyleBackColor = True
        '
        'wpa
        '
        Me.wpa.AutoSize = True
        Me.wpa.Checked = True
        Me.wpa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wpa.Location = New System.Drawing.Point(12, 16)
        Me.wpa.Name = "wpa"
        Me.wpa.Size = New System.Drawing.Size(51, 17)
        Me.wpa.TabIndex = 0
        Me.wpa.TabStop = True
        Me.wpa.Text = "WPA"
        Me.wpa.UseVisualStyleBackColor = True
        '
        'ssid
        '
        Me.ssid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ssid.Location = New System.Drawing.Point(148, 48)
        Me.ssid.Name = "ssid"
        Me.ssid.Size = New System.Drawing.Size(151, 21)
        Me.ssid.TabIndex = 36
        '
        'profile_name
        '
        Me.profile_name.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile_name.Location = New System.Drawing.Point(148, 22)
        Me.profile_name.Name = "profile_name"
        Me.profile_name.Size = New System.Drawing.Size(151, 21)
        Me.profile_name.TabIndex = 35
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(149, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 46)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(494, 32)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "This creates and imports a profile into Windows Vista or Windows 7 for a wireless" & _
            " network using the AuthenticateMyWiFi    service."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(519, 682)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.sixth)
        Me.Controls.Add(Me.seventh)
        Me.Controls.Add(Me.eighth)
        Me.Controls.Add(Me.nineth)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.xml)
        Me.Controls.Add(Me.second)
        Me.Controls.Add(Me.third)
        Me.Controls.Add(Me.fourth)
        Me.Controls.Add(Me.fifth)
        Me.Controls.Add(Me.first)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Wireless Network Profile Creator for AuthenticateMyWiFi™"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents first As System.Windows.Forms.TextBox
    Friend WithEvents fifth As System.Windows.Forms.TextBox
    Friend WithEvents fourth As System.Windows.Forms.TextBox
    Friend WithEvents third As System.Windows.Forms.TextBox
    Friend WithEvents second As System.Windows.Forms.TextBox
    Friend WithEvents xml As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents nineth As System.Windows.Forms.TextBox
    Friend WithEvents eighth As System.Windows.Forms.TextBox
    Friend WithEvents seventh As System.Windows.Forms.TextBox
    Friend WithEvents sixth As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents file_name As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents save_login As System.Windows.Forms.CheckBox
    Friend WithEvents connection_mode As System.Windows.Forms.CheckBox
    Friend WithEvents auto_switch As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents nonbroadcast As System.Windows.Forms.RadioButton
    Friend WithEvents broadcast As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents aes As System.Windows.Forms.RadioButton
    Friend WithEvents tkip As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents wpa2 As System.Windows.Forms.RadioButton
    Friend WithEvents wpa As System.Windows.Forms.RadioButton
    Friend WithEvents ssid As System.Windows.Forms.TextBox
    Friend WithEvents profile_name As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
