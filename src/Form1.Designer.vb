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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gamma = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.resolution = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sfx = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.music = New System.Windows.Forms.HScrollBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.fullscreen = New System.Windows.Forms.RadioButton()
        Me.windowed = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.externalime = New System.Windows.Forms.RadioButton()
        Me.gameime = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.shadow = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tnl = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.gecemoduk = New System.Windows.Forms.RadioButton()
        Me.gecemodua = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.karyagisik = New System.Windows.Forms.RadioButton()
        Me.karyagisia = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.pickupk = New System.Windows.Forms.RadioButton()
        Me.pickupa = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.imlecaktif = New System.Windows.Forms.CheckBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.renkliHasark = New System.Windows.Forms.RadioButton()
        Me.renkliHasara = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.vsynca = New System.Windows.Forms.RadioButton()
        Me.vsynck = New System.Windows.Forms.RadioButton()
        Me.fpslimit = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.gamma)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.fpslimit)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.resolution)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Location = New System.Drawing.Point(24, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gösterge"
        '
        'gamma
        '
        Me.gamma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gamma.FormattingEnabled = True
        Me.gamma.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.gamma.Location = New System.Drawing.Point(82, 75)
        Me.gamma.Name = "gamma"
        Me.gamma.Size = New System.Drawing.Size(121, 20)
        Me.gamma.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Gamma:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "FPS Sınırı:"
        '
        'resolution
        '
        Me.resolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resolution.FormattingEnabled = True
        Me.resolution.Location = New System.Drawing.Point(82, 19)
        Me.resolution.Name = "resolution"
        Me.resolution.Size = New System.Drawing.Size(121, 20)
        Me.resolution.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Çözünürlük:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sfx)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.music)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 82)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ses"
        '
        'sfx
        '
        Me.sfx.LargeChange = 1
        Me.sfx.Location = New System.Drawing.Point(83, 50)
        Me.sfx.Maximum = 5
        Me.sfx.Name = "sfx"
        Me.sfx.Size = New System.Drawing.Size(120, 17)
        Me.sfx.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Efektler:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Müzik:"
        '
        'music
        '
        Me.music.LargeChange = 1
        Me.music.Location = New System.Drawing.Point(82, 20)
        Me.music.Maximum = 5
        Me.music.Name = "music"
        Me.music.Size = New System.Drawing.Size(120, 17)
        Me.music.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.fullscreen)
        Me.GroupBox3.Controls.Add(Me.windowed)
        Me.GroupBox3.Location = New System.Drawing.Point(244, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(209, 40)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ekran Modu"
        '
        'fullscreen
        '
        Me.fullscreen.AutoSize = True
        Me.fullscreen.Location = New System.Drawing.Point(128, 18)
        Me.fullscreen.Name = "fullscreen"
        Me.fullscreen.Size = New System.Drawing.Size(77, 17)
        Me.fullscreen.TabIndex = 1
        Me.fullscreen.TabStop = True
        Me.fullscreen.Text = "Tam Ekran"
        Me.fullscreen.UseVisualStyleBackColor = True
        '
        'windowed
        '
        Me.windowed.AutoSize = True
        Me.windowed.Location = New System.Drawing.Point(7, 17)
        Me.windowed.Name = "windowed"
        Me.windowed.Size = New System.Drawing.Size(65, 17)
        Me.windowed.TabIndex = 0
        Me.windowed.TabStop = True
        Me.windowed.Text = "Pencere"
        Me.windowed.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.externalime)
        Me.GroupBox4.Controls.Add(Me.gameime)
        Me.GroupBox4.Location = New System.Drawing.Point(244, 59)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(209, 58)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IME Modu"
        '
        'externalime
        '
        Me.externalime.AutoSize = True
        Me.externalime.Location = New System.Drawing.Point(128, 24)
        Me.externalime.Name = "externalime"
        Me.externalime.Size = New System.Drawing.Size(62, 17)
        Me.externalime.TabIndex = 1
        Me.externalime.TabStop = True
        Me.externalime.Text = "Dış IME"
        Me.externalime.UseVisualStyleBackColor = True
        '
        'gameime
        '
        Me.gameime.AutoSize = True
        Me.gameime.Location = New System.Drawing.Point(7, 25)
        Me.gameime.Name = "gameime"
        Me.gameime.Size = New System.Drawing.Size(72, 17)
        Me.gameime.TabIndex = 0
        Me.gameime.TabStop = True
        Me.gameime.Text = "Oyun IME"
        Me.gameime.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.shadow)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.tnl)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Location = New System.Drawing.Point(244, 124)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(209, 82)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Grafik Ayarları"
        '
        'shadow
        '
        Me.shadow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.shadow.FormattingEnabled = True
        Me.shadow.Items.AddRange(New Object() {"Hiçbiri", "Arka Plan", "Arka Plan - Oyuncu", "Hepsi"})
        Me.shadow.Location = New System.Drawing.Point(82, 52)
        Me.shadow.Name = "shadow"
        Me.shadow.Size = New System.Drawing.Size(121, 21)
        Me.shadow.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Gölgeler:"
        '
        'tnl
        '
        Me.tnl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tnl.FormattingEnabled = True
        Me.tnl.Items.AddRange(New Object() {"Otomatik", "CPU", "GPU"})
        Me.tnl.Location = New System.Drawing.Point(82, 22)
        Me.tnl.Name = "tnl"
        Me.tnl.Size = New System.Drawing.Size(121, 21)
        Me.tnl.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Grafik Kartı:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(240, 494)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Uygula"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(348, 494)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "İptal Et"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.gecemoduk)
        Me.GroupBox6.Controls.Add(Me.gecemodua)
        Me.GroupBox6.Location = New System.Drawing.Point(24, 212)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Gece Modu"
        '
        'gecemoduk
        '
        Me.gecemoduk.AutoSize = True
        Me.gecemoduk.Location = New System.Drawing.Point(80, 19)
        Me.gecemoduk.Name = "gecemoduk"
        Me.gecemoduk.Size = New System.Drawing.Size(54, 17)
        Me.gecemoduk.TabIndex = 1
        Me.gecemoduk.TabStop = True
        Me.gecemoduk.Text = "Kapalı"
        Me.gecemoduk.UseVisualStyleBackColor = True
        '
        'gecemodua
        '
        Me.gecemodua.AutoSize = True
        Me.gecemodua.Location = New System.Drawing.Point(11, 19)
        Me.gecemodua.Name = "gecemodua"
        Me.gecemodua.Size = New System.Drawing.Size(46, 17)
        Me.gecemodua.TabIndex = 0
        Me.gecemodua.TabStop = True
        Me.gecemodua.Text = "Açık"
        Me.gecemodua.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.karyagisik)
        Me.GroupBox7.Controls.Add(Me.karyagisia)
        Me.GroupBox7.Location = New System.Drawing.Point(170, 212)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Kar Yağışı"
        '
        'karyagisik
        '
        Me.karyagisik.AutoSize = True
        Me.karyagisik.Location = New System.Drawing.Point(80, 19)
        Me.karyagisik.Name = "karyagisik"
        Me.karyagisik.Size = New System.Drawing.Size(54, 17)
        Me.karyagisik.TabIndex = 1
        Me.karyagisik.TabStop = True
        Me.karyagisik.Text = "Kapalı"
        Me.karyagisik.UseVisualStyleBackColor = True
        '
        'karyagisia
        '
        Me.karyagisia.AutoSize = True
        Me.karyagisia.Location = New System.Drawing.Point(11, 19)
        Me.karyagisia.Name = "karyagisia"
        Me.karyagisia.Size = New System.Drawing.Size(46, 17)
        Me.karyagisia.TabIndex = 0
        Me.karyagisia.TabStop = True
        Me.karyagisia.Text = "Açık"
        Me.karyagisia.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.pickupk)
        Me.GroupBox10.Controls.Add(Me.pickupa)
        Me.GroupBox10.Location = New System.Drawing.Point(316, 212)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Otomatik Eşya Toplama"
        '
        'pickupk
        '
        Me.pickupk.AutoSize = True
        Me.pickupk.Location = New System.Drawing.Point(78, 19)
        Me.pickupk.Name = "pickupk"
        Me.pickupk.Size = New System.Drawing.Size(54, 17)
        Me.pickupk.TabIndex = 1
        Me.pickupk.TabStop = True
        Me.pickupk.Text = "Kapalı"
        Me.pickupk.UseVisualStyleBackColor = True
        '
        'pickupa
        '
        Me.pickupa.AutoSize = True
        Me.pickupa.Location = New System.Drawing.Point(11, 19)
        Me.pickupa.Name = "pickupa"
        Me.pickupa.Size = New System.Drawing.Size(46, 17)
        Me.pickupa.TabIndex = 0
        Me.pickupa.TabStop = True
        Me.pickupa.Text = "Açık"
        Me.pickupa.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton3)
        Me.GroupBox11.Controls.Add(Me.RadioButton4)
        Me.GroupBox11.Location = New System.Drawing.Point(316, 349)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Skill Efekt"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Kapalı"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Açık"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton5)
        Me.GroupBox12.Controls.Add(Me.RadioButton6)
        Me.GroupBox12.Location = New System.Drawing.Point(24, 258)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Buff Efekt"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Kapalı"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Açık"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton7)
        Me.GroupBox13.Controls.Add(Me.RadioButton8)
        Me.GroupBox13.Location = New System.Drawing.Point(170, 258)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox13.TabIndex = 13
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ay-Yıldız Efekt"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Kapalı"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Açık"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton9)
        Me.GroupBox14.Controls.Add(Me.RadioButton10)
        Me.GroupBox14.Location = New System.Drawing.Point(316, 303)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(138, 39)
        Me.GroupBox14.TabIndex = 17
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Kostüm Efekt"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(78, 19)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Kapalı"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Açık"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton11)
        Me.GroupBox15.Controls.Add(Me.RadioButton12)
        Me.GroupBox15.Location = New System.Drawing.Point(170, 303)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Zırh Efekt"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Kapalı"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Açık"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton13)
        Me.GroupBox16.Controls.Add(Me.RadioButton14)
        Me.GroupBox16.Location = New System.Drawing.Point(24, 303)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox16.TabIndex = 15
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Silah Efekt"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Kapalı"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton14.TabIndex = 0
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Açık"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton15)
        Me.GroupBox17.Controls.Add(Me.RadioButton16)
        Me.GroupBox17.Location = New System.Drawing.Point(316, 258)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox17.TabIndex = 14
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Atak-Defans Efekt"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(78, 19)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Kapalı"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Açık"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RadioButton19)
        Me.GroupBox19.Controls.Add(Me.RadioButton20)
        Me.GroupBox19.Location = New System.Drawing.Point(24, 394)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox19.TabIndex = 20
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Tüm Efektler"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton19.TabIndex = 1
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Kapalı"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton20.TabIndex = 0
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Açık"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RadioButton21)
        Me.GroupBox20.Controls.Add(Me.RadioButton22)
        Me.GroupBox20.Location = New System.Drawing.Point(170, 349)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox20.TabIndex = 19
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Bayrak Efekt"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Kapalı"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Açık"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButton23)
        Me.GroupBox21.Controls.Add(Me.RadioButton24)
        Me.GroupBox21.Location = New System.Drawing.Point(24, 349)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox21.TabIndex = 18
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Kask Efekt"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "Kapalı"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Açık"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'imlecaktif
        '
        Me.imlecaktif.AutoSize = True
        Me.imlecaktif.Location = New System.Drawing.Point(24, 502)
        Me.imlecaktif.Margin = New System.Windows.Forms.Padding(2)
        Me.imlecaktif.Name = "imlecaktif"
        Me.imlecaktif.Size = New System.Drawing.Size(134, 17)
        Me.imlecaktif.TabIndex = 10
        Me.imlecaktif.Text = "Bilgisayar imleci Kullan."
        Me.imlecaktif.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.renkliHasark)
        Me.GroupBox23.Controls.Add(Me.renkliHasara)
        Me.GroupBox23.Location = New System.Drawing.Point(316, 439)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox23.TabIndex = 24
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Renkli Hasar"
        '
        'renkliHasark
        '
        Me.renkliHasark.AutoSize = True
        Me.renkliHasark.Location = New System.Drawing.Point(80, 19)
        Me.renkliHasark.Name = "renkliHasark"
        Me.renkliHasark.Size = New System.Drawing.Size(54, 17)
        Me.renkliHasark.TabIndex = 1
        Me.renkliHasark.TabStop = True
        Me.renkliHasark.Text = "Kapalı"
        Me.renkliHasark.UseVisualStyleBackColor = True
        '
        'renkliHasara
        '
        Me.renkliHasara.AutoSize = True
        Me.renkliHasara.Location = New System.Drawing.Point(11, 19)
        Me.renkliHasara.Name = "renkliHasara"
        Me.renkliHasara.Size = New System.Drawing.Size(46, 17)
        Me.renkliHasara.TabIndex = 0
        Me.renkliHasara.TabStop = True
        Me.renkliHasara.Text = "Açık"
        Me.renkliHasara.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton17)
        Me.GroupBox8.Controls.Add(Me.RadioButton18)
        Me.GroupBox8.Location = New System.Drawing.Point(170, 394)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Yazı Gölgelendirme"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Kapalı"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton18.TabIndex = 0
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Açık"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton25)
        Me.GroupBox9.Controls.Add(Me.RadioButton26)
        Me.GroupBox9.Location = New System.Drawing.Point(316, 394)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Premium Pazar"
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Kapalı"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Açık"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RadioButton27)
        Me.GroupBox18.Controls.Add(Me.RadioButton28)
        Me.GroupBox18.Location = New System.Drawing.Point(24, 439)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox18.TabIndex = 22
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Çevrimiçi Bildirim"
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "Kapalı"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Açık"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(482, 545)
        Me.ControlBox = True
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.imlecaktif)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = True
        Me.Name = "Form1"
        Me.Text = "Ayarlar"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox22.Controls.Add(Me.vsynck)
        Me.GroupBox22.Controls.Add(Me.vsynca)
        Me.GroupBox22.Location = New System.Drawing.Point(170, 439)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(136, 39)
        Me.GroupBox22.TabIndex = 23
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Dikey Eşitleme"
        '
        'vsynca
        '
        Me.vsynca.AutoSize = True
        Me.vsynca.Location = New System.Drawing.Point(11, 19)
        Me.vsynca.Name = "vsynca"
        Me.vsynca.Size = New System.Drawing.Size(46, 17)
        Me.vsynca.TabIndex = 0
        Me.vsynca.TabStop = True
        Me.vsynca.Text = "Açık"
        Me.vsynca.UseVisualStyleBackColor = True
        '
        'vsynck
        '
        Me.vsynck.AutoSize = True
        Me.vsynck.Location = New System.Drawing.Point(80, 19)
        Me.vsynck.Name = "vsynck"
        Me.vsynck.Size = New System.Drawing.Size(54, 17)
        Me.vsynck.TabIndex = 1
        Me.vsynck.TabStop = True
        Me.vsynck.Text = "Kapalı"
        Me.vsynck.UseVisualStyleBackColor = True
        '
        'fpslimit
        '
        Me.fpslimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fpslimit.FormattingEnabled = True
        Me.fpslimit.Location = New System.Drawing.Point(82, 48)
        Me.fpslimit.Name = "fpslimit"
        Me.fpslimit.Size = New System.Drawing.Size(121, 21)
        Me.fpslimit.TabIndex = 3
        '
        'Form1
        '
        Me.Controls.Add(Me.GroupBox22)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gamma As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents resolution As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents sfx As HScrollBar
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents fullscreen As RadioButton
    Friend WithEvents windowed As RadioButton
    Friend WithEvents externalime As RadioButton
    Friend WithEvents gameime As RadioButton
    Friend WithEvents shadow As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents tnl As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents music As HScrollBar
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents gecemoduk As RadioButton
    Friend WithEvents gecemodua As RadioButton
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents karyagisik As RadioButton
    Friend WithEvents karyagisia As RadioButton
    Friend WithEvents pickupa As RadioButton
    Friend WithEvents pickupk As RadioButton
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton20 As RadioButton
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents RadioButton21 As RadioButton
    Friend WithEvents RadioButton22 As RadioButton
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents RadioButton23 As RadioButton
    Friend WithEvents RadioButton24 As RadioButton
    Friend WithEvents imlecaktif As CheckBox
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents renkliHasark As RadioButton
    Friend WithEvents renkliHasara As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents RadioButton25 As RadioButton
    Friend WithEvents RadioButton26 As RadioButton
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents RadioButton27 As RadioButton
    Friend WithEvents RadioButton28 As RadioButton
    Friend WithEvents GroupBox22 As GroupBox
    Friend WithEvents vsynca As RadioButton
    Friend WithEvents vsynck As RadioButton
    Friend WithEvents fpslimit As ComboBox
End Class
