Partial Class frmRSS4
    Inherits System.Windows.Forms.Form

    'Required for Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRSS4))
        Me.Button1 = New PinkieControls.ButtonXP
        Me.ButtonXP1 = New PinkieControls.ButtonXP
        Me.ButtonXP2 = New PinkieControls.ButtonXP
        Me.ButtonXP3 = New PinkieControls.ButtonXP
        Me.ButtonXP4 = New PinkieControls.ButtonXP
        Me.ButtonXP5 = New PinkieControls.ButtonXP
        Me.ButtonXP6 = New PinkieControls.ButtonXP
        Me.ButtonXP7 = New PinkieControls.ButtonXP
        Me.ButtonXP8 = New PinkieControls.ButtonXP
        Me.ButtonXP9 = New PinkieControls.ButtonXP
        Me.ButtonXP10 = New PinkieControls.ButtonXP
        Me.ButtonXP11 = New PinkieControls.ButtonXP
        Me.ButtonXP12 = New PinkieControls.ButtonXP
        Me.ButtonXP13 = New PinkieControls.ButtonXP
        Me.ButtonXP14 = New PinkieControls.ButtonXP
        Me.ButtonXP15 = New PinkieControls.ButtonXP
        Me.ButtonXP16 = New PinkieControls.ButtonXP
        Me.ButtonXP17 = New PinkieControls.ButtonXP
        Me.ButtonXP18 = New PinkieControls.ButtonXP
        Me.ButtonXP19 = New PinkieControls.ButtonXP
        Me.ButtonXP20 = New PinkieControls.ButtonXP
        Me.ButtonXP21 = New PinkieControls.ButtonXP
        Me.ButtonXP22 = New PinkieControls.ButtonXP
        Me.ButtonXP23 = New PinkieControls.ButtonXP
        Me.ButtonXP24 = New PinkieControls.ButtonXP
        Me.ButtonXP25 = New PinkieControls.ButtonXP
        Me.ButtonXP26 = New PinkieControls.ButtonXP
        Me.ButtonXP27 = New PinkieControls.ButtonXP
        Me.ButtonXP28 = New PinkieControls.ButtonXP
        Me.ButtonXP29 = New PinkieControls.ButtonXP
        Me.ButtonXP30 = New PinkieControls.ButtonXP
        Me.ButtonXP31 = New PinkieControls.ButtonXP
        Me.ButtonXP32 = New PinkieControls.ButtonXP
        Me.ButtonXP33 = New PinkieControls.ButtonXP
        Me.ButtonXP34 = New PinkieControls.ButtonXP
        Me.ButtonXP35 = New PinkieControls.ButtonXP
        Me.ButtonXP36 = New PinkieControls.ButtonXP
        Me.ButtonXP37 = New PinkieControls.ButtonXP
        Me.ButtonXP38 = New PinkieControls.ButtonXP
        Me.ButtonXP39 = New PinkieControls.ButtonXP
        Me.ButtonXP40 = New PinkieControls.ButtonXP
        Me.ButtonXP41 = New PinkieControls.ButtonXP
        Me.ButtonXP42 = New PinkieControls.ButtonXP
        Me.ButtonXP43 = New PinkieControls.ButtonXP
        Me.ButtonXP44 = New PinkieControls.ButtonXP
        Me.ButtonXP45 = New PinkieControls.ButtonXP
        Me.ButtonXP46 = New PinkieControls.ButtonXP
        Me.ButtonXP47 = New PinkieControls.ButtonXP
        Me.ButtonXP48 = New PinkieControls.ButtonXP
        Me.ButtonXP49 = New PinkieControls.ButtonXP
        Me.ButtonXP50 = New PinkieControls.ButtonXP
        Me.ButtonXP51 = New PinkieControls.ButtonXP
        Me.ButtonXP52 = New PinkieControls.ButtonXP
        Me.ButtonXP53 = New PinkieControls.ButtonXP
        Me.ButtonXP54 = New PinkieControls.ButtonXP
        Me.ButtonXP55 = New PinkieControls.ButtonXP
        Me.ButtonXP56 = New PinkieControls.ButtonXP
        Me.ButtonXP57 = New PinkieControls.ButtonXP
        Me.ButtonXP58 = New PinkieControls.ButtonXP
        Me.ButtonXP59 = New PinkieControls.ButtonXP
        Me.ButtonXP60 = New PinkieControls.ButtonXP
        Me.ButtonXP61 = New PinkieControls.ButtonXP
        Me.ButtonXP62 = New PinkieControls.ButtonXP
        Me.ButtonXP63 = New PinkieControls.ButtonXP
        Me.ButtonXP64 = New PinkieControls.ButtonXP
        Me.ButtonXP66 = New PinkieControls.ButtonXP
        Me.ButtonXP67 = New PinkieControls.ButtonXP
        Me.ButtonXP68 = New PinkieControls.ButtonXP
        Me.ButtonXP69 = New PinkieControls.ButtonXP
        Me.ButtonXP70 = New PinkieControls.ButtonXP
        Me.ButtonXP65 = New PinkieControls.ButtonXP
        Me.ButtonXP71 = New PinkieControls.ButtonXP
        Me.ButtonXP72 = New PinkieControls.ButtonXP
        Me.ButtonXP73 = New PinkieControls.ButtonXP
        Me.ButtonXP74 = New PinkieControls.ButtonXP
        Me.ButtonXP75 = New PinkieControls.ButtonXP
        Me.ButtonXP76 = New PinkieControls.ButtonXP
        Me.ButtonXP77 = New PinkieControls.ButtonXP
        Me.ButtonXP78 = New PinkieControls.ButtonXP
        Me.ButtonXP79 = New PinkieControls.ButtonXP
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DefaultScheme = True
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Hint = ""
        Me.Button1.Location = New System.Drawing.Point(173, 140)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button1.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.Button1.Size = New System.Drawing.Size(146, 32)
        Me.Button1.TabIndex = 464
        Me.Button1.Text = "جامعة اهلا ياعرب"
        '
        'ButtonXP1
        '
        Me.ButtonXP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP1.DefaultScheme = True
        Me.ButtonXP1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP1.Hint = ""
        Me.ButtonXP1.Location = New System.Drawing.Point(173, 108)
        Me.ButtonXP1.Name = "ButtonXP1"
        Me.ButtonXP1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP1.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP1.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP1.TabIndex = 465
        Me.ButtonXP1.Text = "المنتدى"
        '
        'ButtonXP2
        '
        Me.ButtonXP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP2.DefaultScheme = True
        Me.ButtonXP2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP2.Hint = ""
        Me.ButtonXP2.Location = New System.Drawing.Point(27, 364)
        Me.ButtonXP2.Name = "ButtonXP2"
        Me.ButtonXP2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP2.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP2.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP2.TabIndex = 466
        Me.ButtonXP2.Text = "الهندسة نت"
        '
        'ButtonXP3
        '
        Me.ButtonXP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP3.DefaultScheme = True
        Me.ButtonXP3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP3.Hint = ""
        Me.ButtonXP3.Location = New System.Drawing.Point(173, 172)
        Me.ButtonXP3.Name = "ButtonXP3"
        Me.ButtonXP3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP3.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP3.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP3.TabIndex = 467
        Me.ButtonXP3.Text = "السكربتات العربية"
        '
        'ButtonXP4
        '
        Me.ButtonXP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP4.DefaultScheme = True
        Me.ButtonXP4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP4.Hint = ""
        Me.ButtonXP4.Location = New System.Drawing.Point(27, 332)
        Me.ButtonXP4.Name = "ButtonXP4"
        Me.ButtonXP4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP4.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP4.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP4.TabIndex = 468
        Me.ButtonXP4.Text = "بوابة العرب"
        '
        'ButtonXP5
        '
        Me.ButtonXP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP5.DefaultScheme = True
        Me.ButtonXP5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP5.Hint = ""
        Me.ButtonXP5.Location = New System.Drawing.Point(611, 364)
        Me.ButtonXP5.Name = "ButtonXP5"
        Me.ButtonXP5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP5.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP5.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP5.TabIndex = 473
        Me.ButtonXP5.Text = "forumW.org"
        '
        'ButtonXP6
        '
        Me.ButtonXP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP6.DefaultScheme = True
        Me.ButtonXP6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP6.Hint = ""
        Me.ButtonXP6.Location = New System.Drawing.Point(173, 204)
        Me.ButtonXP6.Name = "ButtonXP6"
        Me.ButtonXP6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP6.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP6.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP6.TabIndex = 472
        Me.ButtonXP6.Text = "أخبار العالم الشاملة"
        '
        'ButtonXP7
        '
        Me.ButtonXP7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP7.DefaultScheme = True
        Me.ButtonXP7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP7.Hint = ""
        Me.ButtonXP7.Location = New System.Drawing.Point(27, 44)
        Me.ButtonXP7.Name = "ButtonXP7"
        Me.ButtonXP7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP7.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP7.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP7.TabIndex = 471
        Me.ButtonXP7.Text = "نبع العرب"
        '
        'ButtonXP8
        '
        Me.ButtonXP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP8.DefaultScheme = True
        Me.ButtonXP8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP8.Hint = ""
        Me.ButtonXP8.Location = New System.Drawing.Point(27, 12)
        Me.ButtonXP8.Name = "ButtonXP8"
        Me.ButtonXP8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP8.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP8.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP8.TabIndex = 470
        Me.ButtonXP8.Text = "برامج نت"
        '
        'ButtonXP9
        '
        Me.ButtonXP9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP9.DefaultScheme = True
        Me.ButtonXP9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP9.Hint = ""
        Me.ButtonXP9.Location = New System.Drawing.Point(27, 300)
        Me.ButtonXP9.Name = "ButtonXP9"
        Me.ButtonXP9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP9.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP9.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP9.TabIndex = 469
        Me.ButtonXP9.Text = "داماس"
        '
        'ButtonXP10
        '
        Me.ButtonXP10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP10.DefaultScheme = True
        Me.ButtonXP10.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP10.Hint = ""
        Me.ButtonXP10.Location = New System.Drawing.Point(611, 140)
        Me.ButtonXP10.Name = "ButtonXP10"
        Me.ButtonXP10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP10.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP10.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP10.TabIndex = 478
        Me.ButtonXP10.Text = "Nvidia"
        '
        'ButtonXP11
        '
        Me.ButtonXP11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP11.DefaultScheme = True
        Me.ButtonXP11.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP11.Hint = ""
        Me.ButtonXP11.Location = New System.Drawing.Point(27, 460)
        Me.ButtonXP11.Name = "ButtonXP11"
        Me.ButtonXP11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP11.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP11.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP11.TabIndex = 477
        Me.ButtonXP11.Text = "تونس سات"
        '
        'ButtonXP12
        '
        Me.ButtonXP12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP12.DefaultScheme = True
        Me.ButtonXP12.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP12.Hint = ""
        Me.ButtonXP12.Location = New System.Drawing.Point(465, 396)
        Me.ButtonXP12.Name = "ButtonXP12"
        Me.ButtonXP12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP12.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP12.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP12.TabIndex = 476
        Me.ButtonXP12.Text = "الفيديو الاسلامى"
        '
        'ButtonXP13
        '
        Me.ButtonXP13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP13.DefaultScheme = True
        Me.ButtonXP13.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP13.Hint = ""
        Me.ButtonXP13.Location = New System.Drawing.Point(611, 12)
        Me.ButtonXP13.Name = "ButtonXP13"
        Me.ButtonXP13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP13.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP13.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP13.TabIndex = 475
        Me.ButtonXP13.Text = "Microsoft"
        '
        'ButtonXP14
        '
        Me.ButtonXP14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP14.DefaultScheme = True
        Me.ButtonXP14.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP14.Hint = ""
        Me.ButtonXP14.Location = New System.Drawing.Point(611, 44)
        Me.ButtonXP14.Name = "ButtonXP14"
        Me.ButtonXP14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP14.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP14.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP14.TabIndex = 474
        Me.ButtonXP14.Text = "Mcafee"
        '
        'ButtonXP15
        '
        Me.ButtonXP15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP15.DefaultScheme = True
        Me.ButtonXP15.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP15.Hint = ""
        Me.ButtonXP15.Location = New System.Drawing.Point(173, 332)
        Me.ButtonXP15.Name = "ButtonXP15"
        Me.ButtonXP15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP15.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP15.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP15.TabIndex = 483
        Me.ButtonXP15.Text = "العالم"
        '
        'ButtonXP16
        '
        Me.ButtonXP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP16.DefaultScheme = True
        Me.ButtonXP16.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP16.Hint = ""
        Me.ButtonXP16.Location = New System.Drawing.Point(465, 460)
        Me.ButtonXP16.Name = "ButtonXP16"
        Me.ButtonXP16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP16.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP16.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP16.TabIndex = 482
        Me.ButtonXP16.Text = "الرسالة"
        '
        'ButtonXP17
        '
        Me.ButtonXP17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP17.DefaultScheme = True
        Me.ButtonXP17.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP17.Hint = ""
        Me.ButtonXP17.Location = New System.Drawing.Point(465, 428)
        Me.ButtonXP17.Name = "ButtonXP17"
        Me.ButtonXP17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP17.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP17.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP17.TabIndex = 481
        Me.ButtonXP17.Text = "طق طق"
        '
        'ButtonXP18
        '
        Me.ButtonXP18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP18.DefaultScheme = True
        Me.ButtonXP18.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP18.Hint = ""
        Me.ButtonXP18.Location = New System.Drawing.Point(611, 428)
        Me.ButtonXP18.Name = "ButtonXP18"
        Me.ButtonXP18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP18.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP18.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP18.TabIndex = 480
        Me.ButtonXP18.Text = "softwarepatch"
        '
        'ButtonXP19
        '
        Me.ButtonXP19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP19.DefaultScheme = True
        Me.ButtonXP19.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP19.Hint = ""
        Me.ButtonXP19.Location = New System.Drawing.Point(611, 300)
        Me.ButtonXP19.Name = "ButtonXP19"
        Me.ButtonXP19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP19.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP19.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP19.TabIndex = 479
        Me.ButtonXP19.Text = "hotmail"
        '
        'ButtonXP20
        '
        Me.ButtonXP20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP20.DefaultScheme = True
        Me.ButtonXP20.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP20.Hint = ""
        Me.ButtonXP20.Location = New System.Drawing.Point(173, 76)
        Me.ButtonXP20.Name = "ButtonXP20"
        Me.ButtonXP20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP20.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP20.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP20.TabIndex = 488
        Me.ButtonXP20.Text = "الخيمة"
        '
        'ButtonXP21
        '
        Me.ButtonXP21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP21.DefaultScheme = True
        Me.ButtonXP21.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP21.Hint = ""
        Me.ButtonXP21.Location = New System.Drawing.Point(319, 332)
        Me.ButtonXP21.Name = "ButtonXP21"
        Me.ButtonXP21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP21.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP21.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP21.TabIndex = 487
        Me.ButtonXP21.Text = "الشارقة"
        '
        'ButtonXP22
        '
        Me.ButtonXP22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP22.DefaultScheme = True
        Me.ButtonXP22.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP22.Hint = ""
        Me.ButtonXP22.Location = New System.Drawing.Point(611, 236)
        Me.ButtonXP22.Name = "ButtonXP22"
        Me.ButtonXP22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP22.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP22.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP22.TabIndex = 486
        Me.ButtonXP22.Text = "Translate"
        '
        'ButtonXP23
        '
        Me.ButtonXP23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP23.DefaultScheme = True
        Me.ButtonXP23.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP23.Hint = ""
        Me.ButtonXP23.Location = New System.Drawing.Point(611, 396)
        Me.ButtonXP23.Name = "ButtonXP23"
        Me.ButtonXP23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP23.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP23.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP23.TabIndex = 485
        Me.ButtonXP23.Text = "up14"
        '
        'ButtonXP24
        '
        Me.ButtonXP24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP24.DefaultScheme = True
        Me.ButtonXP24.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP24.Hint = ""
        Me.ButtonXP24.Location = New System.Drawing.Point(465, 332)
        Me.ButtonXP24.Name = "ButtonXP24"
        Me.ButtonXP24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP24.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP24.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP24.TabIndex = 484
        Me.ButtonXP24.Text = "الجمارك"
        '
        'ButtonXP25
        '
        Me.ButtonXP25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP25.DefaultScheme = True
        Me.ButtonXP25.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP25.Hint = ""
        Me.ButtonXP25.Location = New System.Drawing.Point(465, 364)
        Me.ButtonXP25.Name = "ButtonXP25"
        Me.ButtonXP25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP25.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP25.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP25.TabIndex = 493
        Me.ButtonXP25.Text = "الكتب"
        '
        'ButtonXP26
        '
        Me.ButtonXP26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP26.DefaultScheme = True
        Me.ButtonXP26.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP26.Hint = ""
        Me.ButtonXP26.Location = New System.Drawing.Point(173, 44)
        Me.ButtonXP26.Name = "ButtonXP26"
        Me.ButtonXP26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP26.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP26.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP26.TabIndex = 492
        Me.ButtonXP26.Text = "عمرو خالد"
        '
        'ButtonXP27
        '
        Me.ButtonXP27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP27.DefaultScheme = True
        Me.ButtonXP27.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP27.Hint = ""
        Me.ButtonXP27.Location = New System.Drawing.Point(611, 204)
        Me.ButtonXP27.Name = "ButtonXP27"
        Me.ButtonXP27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP27.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP27.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP27.TabIndex = 491
        Me.ButtonXP27.Text = "Realtek"
        '
        'ButtonXP28
        '
        Me.ButtonXP28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP28.DefaultScheme = True
        Me.ButtonXP28.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP28.Hint = ""
        Me.ButtonXP28.Location = New System.Drawing.Point(319, 364)
        Me.ButtonXP28.Name = "ButtonXP28"
        Me.ButtonXP28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP28.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP28.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP28.TabIndex = 490
        Me.ButtonXP28.Text = "نابلس"
        '
        'ButtonXP29
        '
        Me.ButtonXP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP29.DefaultScheme = True
        Me.ButtonXP29.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP29.Hint = ""
        Me.ButtonXP29.Location = New System.Drawing.Point(611, 76)
        Me.ButtonXP29.Name = "ButtonXP29"
        Me.ButtonXP29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP29.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP29.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP29.TabIndex = 489
        Me.ButtonXP29.Text = "Linkdsl"
        '
        'ButtonXP30
        '
        Me.ButtonXP30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP30.DefaultScheme = True
        Me.ButtonXP30.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP30.Hint = ""
        Me.ButtonXP30.Location = New System.Drawing.Point(465, 108)
        Me.ButtonXP30.Name = "ButtonXP30"
        Me.ButtonXP30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP30.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP30.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP30.TabIndex = 498
        Me.ButtonXP30.Text = "عمر عبد الكافى"
        '
        'ButtonXP31
        '
        Me.ButtonXP31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP31.DefaultScheme = True
        Me.ButtonXP31.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP31.Hint = ""
        Me.ButtonXP31.Location = New System.Drawing.Point(465, 44)
        Me.ButtonXP31.Name = "ButtonXP31"
        Me.ButtonXP31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP31.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP31.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP31.TabIndex = 497
        Me.ButtonXP31.Text = "مكة"
        '
        'ButtonXP32
        '
        Me.ButtonXP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP32.DefaultScheme = True
        Me.ButtonXP32.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP32.Hint = ""
        Me.ButtonXP32.Location = New System.Drawing.Point(465, 12)
        Me.ButtonXP32.Name = "ButtonXP32"
        Me.ButtonXP32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP32.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP32.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP32.TabIndex = 496
        Me.ButtonXP32.Text = "vip32"
        '
        'ButtonXP33
        '
        Me.ButtonXP33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP33.DefaultScheme = True
        Me.ButtonXP33.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP33.Hint = ""
        Me.ButtonXP33.Location = New System.Drawing.Point(319, 300)
        Me.ButtonXP33.Name = "ButtonXP33"
        Me.ButtonXP33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP33.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP33.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP33.TabIndex = 495
        Me.ButtonXP33.Text = "القاهرة"
        '
        'ButtonXP34
        '
        Me.ButtonXP34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP34.DefaultScheme = True
        Me.ButtonXP34.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP34.Hint = ""
        Me.ButtonXP34.Location = New System.Drawing.Point(611, 172)
        Me.ButtonXP34.Name = "ButtonXP34"
        Me.ButtonXP34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP34.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP34.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP34.TabIndex = 494
        Me.ButtonXP34.Text = "Ati"
        '
        'ButtonXP35
        '
        Me.ButtonXP35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP35.DefaultScheme = True
        Me.ButtonXP35.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP35.Hint = ""
        Me.ButtonXP35.Location = New System.Drawing.Point(465, 140)
        Me.ButtonXP35.Name = "ButtonXP35"
        Me.ButtonXP35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP35.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP35.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP35.TabIndex = 503
        Me.ButtonXP35.Text = "قراء القرآن"
        '
        'ButtonXP36
        '
        Me.ButtonXP36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP36.DefaultScheme = True
        Me.ButtonXP36.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP36.Hint = ""
        Me.ButtonXP36.Location = New System.Drawing.Point(465, 76)
        Me.ButtonXP36.Name = "ButtonXP36"
        Me.ButtonXP36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP36.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP36.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP36.TabIndex = 502
        Me.ButtonXP36.Text = "الشبكة الاسلامية"
        '
        'ButtonXP37
        '
        Me.ButtonXP37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP37.DefaultScheme = True
        Me.ButtonXP37.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP37.Hint = ""
        Me.ButtonXP37.Location = New System.Drawing.Point(465, 172)
        Me.ButtonXP37.Name = "ButtonXP37"
        Me.ButtonXP37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP37.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP37.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP37.TabIndex = 501
        Me.ButtonXP37.Text = "طريق الاسلام"
        '
        'ButtonXP38
        '
        Me.ButtonXP38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP38.DefaultScheme = True
        Me.ButtonXP38.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP38.Hint = ""
        Me.ButtonXP38.Location = New System.Drawing.Point(465, 204)
        Me.ButtonXP38.Name = "ButtonXP38"
        Me.ButtonXP38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP38.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP38.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP38.TabIndex = 500
        Me.ButtonXP38.Text = "اسلام اون لاين"
        '
        'ButtonXP39
        '
        Me.ButtonXP39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP39.DefaultScheme = True
        Me.ButtonXP39.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP39.Hint = ""
        Me.ButtonXP39.Location = New System.Drawing.Point(611, 460)
        Me.ButtonXP39.Name = "ButtonXP39"
        Me.ButtonXP39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP39.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP39.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP39.TabIndex = 499
        Me.ButtonXP39.Text = "fileflyer"
        '
        'ButtonXP40
        '
        Me.ButtonXP40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP40.DefaultScheme = True
        Me.ButtonXP40.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP40.Hint = ""
        Me.ButtonXP40.Location = New System.Drawing.Point(465, 236)
        Me.ButtonXP40.Name = "ButtonXP40"
        Me.ButtonXP40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP40.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP40.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP40.TabIndex = 508
        Me.ButtonXP40.Text = "عائض القرنى"
        '
        'ButtonXP41
        '
        Me.ButtonXP41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP41.DefaultScheme = True
        Me.ButtonXP41.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP41.Hint = ""
        Me.ButtonXP41.Location = New System.Drawing.Point(319, 108)
        Me.ButtonXP41.Name = "ButtonXP41"
        Me.ButtonXP41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP41.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP41.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP41.TabIndex = 507
        Me.ButtonXP41.Text = "محيط"
        '
        'ButtonXP42
        '
        Me.ButtonXP42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP42.DefaultScheme = True
        Me.ButtonXP42.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP42.Hint = ""
        Me.ButtonXP42.Location = New System.Drawing.Point(319, 12)
        Me.ButtonXP42.Name = "ButtonXP42"
        Me.ButtonXP42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP42.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP42.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP42.TabIndex = 506
        Me.ButtonXP42.Text = "رويترز"
        '
        'ButtonXP43
        '
        Me.ButtonXP43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP43.DefaultScheme = True
        Me.ButtonXP43.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP43.Hint = ""
        Me.ButtonXP43.Location = New System.Drawing.Point(465, 268)
        Me.ButtonXP43.Name = "ButtonXP43"
        Me.ButtonXP43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP43.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP43.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP43.TabIndex = 505
        Me.ButtonXP43.Text = "VBLibrary"
        '
        'ButtonXP44
        '
        Me.ButtonXP44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP44.DefaultScheme = True
        Me.ButtonXP44.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP44.Hint = ""
        Me.ButtonXP44.Location = New System.Drawing.Point(27, 108)
        Me.ButtonXP44.Name = "ButtonXP44"
        Me.ButtonXP44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP44.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP44.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP44.TabIndex = 504
        Me.ButtonXP44.Text = "الفيجوال بيسك"
        '
        'ButtonXP45
        '
        Me.ButtonXP45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP45.DefaultScheme = True
        Me.ButtonXP45.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP45.Hint = ""
        Me.ButtonXP45.Location = New System.Drawing.Point(27, 492)
        Me.ButtonXP45.Name = "ButtonXP45"
        Me.ButtonXP45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP45.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP45.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP45.TabIndex = 513
        Me.ButtonXP45.Text = "البرامج العربية"
        '
        'ButtonXP46
        '
        Me.ButtonXP46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP46.DefaultScheme = True
        Me.ButtonXP46.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP46.Hint = ""
        Me.ButtonXP46.Location = New System.Drawing.Point(319, 44)
        Me.ButtonXP46.Name = "ButtonXP46"
        Me.ButtonXP46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP46.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP46.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP46.TabIndex = 512
        Me.ButtonXP46.Text = "المنار"
        '
        'ButtonXP47
        '
        Me.ButtonXP47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP47.DefaultScheme = True
        Me.ButtonXP47.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP47.Hint = ""
        Me.ButtonXP47.Location = New System.Drawing.Point(27, 396)
        Me.ButtonXP47.Name = "ButtonXP47"
        Me.ButtonXP47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP47.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP47.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP47.TabIndex = 511
        Me.ButtonXP47.Text = "المحيط العربى"
        '
        'ButtonXP48
        '
        Me.ButtonXP48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP48.DefaultScheme = True
        Me.ButtonXP48.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP48.Hint = ""
        Me.ButtonXP48.Location = New System.Drawing.Point(611, 108)
        Me.ButtonXP48.Name = "ButtonXP48"
        Me.ButtonXP48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP48.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP48.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP48.TabIndex = 510
        Me.ButtonXP48.Text = "Cracks"
        '
        'ButtonXP49
        '
        Me.ButtonXP49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP49.DefaultScheme = True
        Me.ButtonXP49.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP49.Hint = ""
        Me.ButtonXP49.Location = New System.Drawing.Point(27, 140)
        Me.ButtonXP49.Name = "ButtonXP49"
        Me.ButtonXP49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP49.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP49.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP49.TabIndex = 509
        Me.ButtonXP49.Text = "المشاغب"
        '
        'ButtonXP50
        '
        Me.ButtonXP50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP50.DefaultScheme = True
        Me.ButtonXP50.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP50.Hint = ""
        Me.ButtonXP50.Location = New System.Drawing.Point(319, 396)
        Me.ButtonXP50.Name = "ButtonXP50"
        Me.ButtonXP50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP50.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP50.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP50.TabIndex = 518
        Me.ButtonXP50.Text = "الناس"
        '
        'ButtonXP51
        '
        Me.ButtonXP51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP51.DefaultScheme = True
        Me.ButtonXP51.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP51.Hint = ""
        Me.ButtonXP51.Location = New System.Drawing.Point(319, 76)
        Me.ButtonXP51.Name = "ButtonXP51"
        Me.ButtonXP51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP51.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP51.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP51.TabIndex = 517
        Me.ButtonXP51.Text = "العالم"
        '
        'ButtonXP52
        '
        Me.ButtonXP52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP52.DefaultScheme = True
        Me.ButtonXP52.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP52.Hint = ""
        Me.ButtonXP52.Location = New System.Drawing.Point(27, 76)
        Me.ButtonXP52.Name = "ButtonXP52"
        Me.ButtonXP52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP52.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP52.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP52.TabIndex = 516
        Me.ButtonXP52.Text = "برامج نت 2"
        '
        'ButtonXP53
        '
        Me.ButtonXP53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP53.DefaultScheme = True
        Me.ButtonXP53.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP53.Hint = ""
        Me.ButtonXP53.Location = New System.Drawing.Point(173, 492)
        Me.ButtonXP53.Name = "ButtonXP53"
        Me.ButtonXP53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP53.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP53.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP53.TabIndex = 515
        Me.ButtonXP53.Text = "مشارى"
        '
        'ButtonXP54
        '
        Me.ButtonXP54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP54.DefaultScheme = True
        Me.ButtonXP54.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP54.Hint = ""
        Me.ButtonXP54.Location = New System.Drawing.Point(27, 172)
        Me.ButtonXP54.Name = "ButtonXP54"
        Me.ButtonXP54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP54.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP54.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP54.TabIndex = 514
        Me.ButtonXP54.Text = "فرسان السنة"
        '
        'ButtonXP55
        '
        Me.ButtonXP55.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP55.DefaultScheme = True
        Me.ButtonXP55.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP55.Hint = ""
        Me.ButtonXP55.Location = New System.Drawing.Point(465, 300)
        Me.ButtonXP55.Name = "ButtonXP55"
        Me.ButtonXP55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP55.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP55.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP55.TabIndex = 523
        Me.ButtonXP55.Text = "المصرية للاتصالات"
        '
        'ButtonXP56
        '
        Me.ButtonXP56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP56.DefaultScheme = True
        Me.ButtonXP56.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP56.Hint = ""
        Me.ButtonXP56.Location = New System.Drawing.Point(319, 140)
        Me.ButtonXP56.Name = "ButtonXP56"
        Me.ButtonXP56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP56.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP56.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP56.TabIndex = 522
        Me.ButtonXP56.Text = "مصراوى"
        '
        'ButtonXP57
        '
        Me.ButtonXP57.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP57.DefaultScheme = True
        Me.ButtonXP57.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP57.Hint = ""
        Me.ButtonXP57.Location = New System.Drawing.Point(319, 172)
        Me.ButtonXP57.Name = "ButtonXP57"
        Me.ButtonXP57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP57.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP57.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP57.TabIndex = 521
        Me.ButtonXP57.Text = "الجمهورية"
        '
        'ButtonXP58
        '
        Me.ButtonXP58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP58.DefaultScheme = True
        Me.ButtonXP58.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP58.Hint = ""
        Me.ButtonXP58.Location = New System.Drawing.Point(27, 268)
        Me.ButtonXP58.Name = "ButtonXP58"
        Me.ButtonXP58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP58.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP58.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP58.TabIndex = 520
        Me.ButtonXP58.Text = "الوليد بن طلال"
        '
        'ButtonXP59
        '
        Me.ButtonXP59.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP59.DefaultScheme = True
        Me.ButtonXP59.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP59.Hint = ""
        Me.ButtonXP59.Location = New System.Drawing.Point(27, 204)
        Me.ButtonXP59.Name = "ButtonXP59"
        Me.ButtonXP59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP59.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP59.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP59.TabIndex = 519
        Me.ButtonXP59.Text = "DVD"
        '
        'ButtonXP60
        '
        Me.ButtonXP60.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP60.DefaultScheme = True
        Me.ButtonXP60.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP60.Hint = ""
        Me.ButtonXP60.Location = New System.Drawing.Point(611, 268)
        Me.ButtonXP60.Name = "ButtonXP60"
        Me.ButtonXP60.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP60.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP60.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP60.TabIndex = 528
        Me.ButtonXP60.Text = "World"
        '
        'ButtonXP61
        '
        Me.ButtonXP61.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP61.DefaultScheme = True
        Me.ButtonXP61.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP61.Hint = ""
        Me.ButtonXP61.Location = New System.Drawing.Point(611, 332)
        Me.ButtonXP61.Name = "ButtonXP61"
        Me.ButtonXP61.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP61.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP61.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP61.TabIndex = 527
        Me.ButtonXP61.Text = "register"
        '
        'ButtonXP62
        '
        Me.ButtonXP62.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP62.DefaultScheme = True
        Me.ButtonXP62.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP62.Hint = ""
        Me.ButtonXP62.Location = New System.Drawing.Point(319, 204)
        Me.ButtonXP62.Name = "ButtonXP62"
        Me.ButtonXP62.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP62.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP62.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP62.TabIndex = 526
        Me.ButtonXP62.Text = "الاهرام"
        '
        'ButtonXP63
        '
        Me.ButtonXP63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP63.DefaultScheme = True
        Me.ButtonXP63.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP63.Hint = ""
        Me.ButtonXP63.Location = New System.Drawing.Point(27, 428)
        Me.ButtonXP63.Name = "ButtonXP63"
        Me.ButtonXP63.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP63.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP63.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP63.TabIndex = 525
        Me.ButtonXP63.Text = "الفريق العربى"
        '
        'ButtonXP64
        '
        Me.ButtonXP64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP64.DefaultScheme = True
        Me.ButtonXP64.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP64.Hint = ""
        Me.ButtonXP64.Location = New System.Drawing.Point(27, 236)
        Me.ButtonXP64.Name = "ButtonXP64"
        Me.ButtonXP64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP64.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP64.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP64.TabIndex = 524
        Me.ButtonXP64.Text = "كتاب العرب"
        '
        'ButtonXP66
        '
        Me.ButtonXP66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP66.DefaultScheme = True
        Me.ButtonXP66.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP66.Hint = ""
        Me.ButtonXP66.Location = New System.Drawing.Point(465, 492)
        Me.ButtonXP66.Name = "ButtonXP66"
        Me.ButtonXP66.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP66.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP66.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP66.TabIndex = 533
        Me.ButtonXP66.Text = "عالويب دوت كوم"
        '
        'ButtonXP67
        '
        Me.ButtonXP67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP67.DefaultScheme = True
        Me.ButtonXP67.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP67.Hint = ""
        Me.ButtonXP67.Location = New System.Drawing.Point(173, 268)
        Me.ButtonXP67.Name = "ButtonXP67"
        Me.ButtonXP67.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP67.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP67.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP67.TabIndex = 532
        Me.ButtonXP67.Text = "المنار"
        '
        'ButtonXP68
        '
        Me.ButtonXP68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP68.DefaultScheme = True
        Me.ButtonXP68.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP68.Hint = ""
        Me.ButtonXP68.Location = New System.Drawing.Point(319, 428)
        Me.ButtonXP68.Name = "ButtonXP68"
        Me.ButtonXP68.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP68.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP68.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP68.TabIndex = 531
        Me.ButtonXP68.Text = "اقرأ"
        '
        'ButtonXP69
        '
        Me.ButtonXP69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP69.DefaultScheme = True
        Me.ButtonXP69.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP69.Hint = ""
        Me.ButtonXP69.Location = New System.Drawing.Point(173, 364)
        Me.ButtonXP69.Name = "ButtonXP69"
        Me.ButtonXP69.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP69.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP69.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP69.TabIndex = 530
        Me.ButtonXP69.Text = "النيل"
        '
        'ButtonXP70
        '
        Me.ButtonXP70.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP70.DefaultScheme = True
        Me.ButtonXP70.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP70.Hint = ""
        Me.ButtonXP70.Location = New System.Drawing.Point(173, 428)
        Me.ButtonXP70.Name = "ButtonXP70"
        Me.ButtonXP70.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP70.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP70.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP70.TabIndex = 529
        Me.ButtonXP70.Text = "مونت كارلو"
        '
        'ButtonXP65
        '
        Me.ButtonXP65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP65.DefaultScheme = True
        Me.ButtonXP65.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP65.Hint = ""
        Me.ButtonXP65.Location = New System.Drawing.Point(319, 236)
        Me.ButtonXP65.Name = "ButtonXP65"
        Me.ButtonXP65.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP65.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP65.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP65.TabIndex = 538
        Me.ButtonXP65.Text = "السعودية"
        '
        'ButtonXP71
        '
        Me.ButtonXP71.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP71.DefaultScheme = True
        Me.ButtonXP71.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP71.Hint = ""
        Me.ButtonXP71.Location = New System.Drawing.Point(173, 236)
        Me.ButtonXP71.Name = "ButtonXP71"
        Me.ButtonXP71.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP71.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP71.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP71.TabIndex = 537
        Me.ButtonXP71.Text = "الجزيرة"
        '
        'ButtonXP72
        '
        Me.ButtonXP72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP72.DefaultScheme = True
        Me.ButtonXP72.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP72.Hint = ""
        Me.ButtonXP72.Location = New System.Drawing.Point(319, 460)
        Me.ButtonXP72.Name = "ButtonXP72"
        Me.ButtonXP72.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP72.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP72.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP72.TabIndex = 536
        Me.ButtonXP72.Text = "الامارات"
        '
        'ButtonXP73
        '
        Me.ButtonXP73.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP73.DefaultScheme = True
        Me.ButtonXP73.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP73.Hint = ""
        Me.ButtonXP73.Location = New System.Drawing.Point(173, 396)
        Me.ButtonXP73.Name = "ButtonXP73"
        Me.ButtonXP73.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP73.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP73.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP73.TabIndex = 535
        Me.ButtonXP73.Text = "BBC"
        '
        'ButtonXP74
        '
        Me.ButtonXP74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP74.DefaultScheme = True
        Me.ButtonXP74.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP74.Hint = ""
        Me.ButtonXP74.Location = New System.Drawing.Point(173, 460)
        Me.ButtonXP74.Name = "ButtonXP74"
        Me.ButtonXP74.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP74.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP74.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP74.TabIndex = 534
        Me.ButtonXP74.Text = "الاقصى"
        '
        'ButtonXP75
        '
        Me.ButtonXP75.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP75.DefaultScheme = True
        Me.ButtonXP75.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP75.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP75.Hint = ""
        Me.ButtonXP75.Location = New System.Drawing.Point(319, 268)
        Me.ButtonXP75.Name = "ButtonXP75"
        Me.ButtonXP75.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP75.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP75.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP75.TabIndex = 543
        Me.ButtonXP75.Text = "مصر"
        '
        'ButtonXP76
        '
        Me.ButtonXP76.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP76.DefaultScheme = True
        Me.ButtonXP76.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP76.Hint = ""
        Me.ButtonXP76.Location = New System.Drawing.Point(173, 300)
        Me.ButtonXP76.Name = "ButtonXP76"
        Me.ButtonXP76.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP76.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP76.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP76.TabIndex = 542
        Me.ButtonXP76.Text = "الاخبارية"
        '
        'ButtonXP77
        '
        Me.ButtonXP77.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP77.DefaultScheme = True
        Me.ButtonXP77.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP77.Hint = ""
        Me.ButtonXP77.Location = New System.Drawing.Point(319, 492)
        Me.ButtonXP77.Name = "ButtonXP77"
        Me.ButtonXP77.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP77.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP77.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP77.TabIndex = 541
        Me.ButtonXP77.Text = "تونس"
        '
        'ButtonXP78
        '
        Me.ButtonXP78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP78.DefaultScheme = True
        Me.ButtonXP78.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP78.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP78.Hint = ""
        Me.ButtonXP78.Location = New System.Drawing.Point(173, 12)
        Me.ButtonXP78.Name = "ButtonXP78"
        Me.ButtonXP78.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP78.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP78.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP78.TabIndex = 540
        Me.ButtonXP78.Text = "الاسلام للجميع"
        '
        'ButtonXP79
        '
        Me.ButtonXP79.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonXP79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonXP79.DefaultScheme = True
        Me.ButtonXP79.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonXP79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonXP79.Hint = ""
        Me.ButtonXP79.Location = New System.Drawing.Point(611, 492)
        Me.ButtonXP79.Name = "ButtonXP79"
        Me.ButtonXP79.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonXP79.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ButtonXP79.Size = New System.Drawing.Size(146, 32)
        Me.ButtonXP79.TabIndex = 539
        Me.ButtonXP79.Text = "Webshots"
        '
        'frmRSS4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 534)
        Me.Controls.Add(Me.ButtonXP75)
        Me.Controls.Add(Me.ButtonXP76)
        Me.Controls.Add(Me.ButtonXP77)
        Me.Controls.Add(Me.ButtonXP78)
        Me.Controls.Add(Me.ButtonXP79)
        Me.Controls.Add(Me.ButtonXP65)
        Me.Controls.Add(Me.ButtonXP71)
        Me.Controls.Add(Me.ButtonXP72)
        Me.Controls.Add(Me.ButtonXP73)
        Me.Controls.Add(Me.ButtonXP74)
        Me.Controls.Add(Me.ButtonXP66)
        Me.Controls.Add(Me.ButtonXP67)
        Me.Controls.Add(Me.ButtonXP68)
        Me.Controls.Add(Me.ButtonXP69)
        Me.Controls.Add(Me.ButtonXP70)
        Me.Controls.Add(Me.ButtonXP60)
        Me.Controls.Add(Me.ButtonXP61)
        Me.Controls.Add(Me.ButtonXP62)
        Me.Controls.Add(Me.ButtonXP63)
        Me.Controls.Add(Me.ButtonXP64)
        Me.Controls.Add(Me.ButtonXP55)
        Me.Controls.Add(Me.ButtonXP56)
        Me.Controls.Add(Me.ButtonXP57)
        Me.Controls.Add(Me.ButtonXP58)
        Me.Controls.Add(Me.ButtonXP59)
        Me.Controls.Add(Me.ButtonXP50)
        Me.Controls.Add(Me.ButtonXP51)
        Me.Controls.Add(Me.ButtonXP52)
        Me.Controls.Add(Me.ButtonXP53)
        Me.Controls.Add(Me.ButtonXP54)
        Me.Controls.Add(Me.ButtonXP45)
        Me.Controls.Add(Me.ButtonXP46)
        Me.Controls.Add(Me.ButtonXP47)
        Me.Controls.Add(Me.ButtonXP48)
        Me.Controls.Add(Me.ButtonXP49)
        Me.Controls.Add(Me.ButtonXP40)
        Me.Controls.Add(Me.ButtonXP41)
        Me.Controls.Add(Me.ButtonXP42)
        Me.Controls.Add(Me.ButtonXP43)
        Me.Controls.Add(Me.ButtonXP44)
        Me.Controls.Add(Me.ButtonXP35)
        Me.Controls.Add(Me.ButtonXP36)
        Me.Controls.Add(Me.ButtonXP37)
        Me.Controls.Add(Me.ButtonXP38)
        Me.Controls.Add(Me.ButtonXP39)
        Me.Controls.Add(Me.ButtonXP30)
        Me.Controls.Add(Me.ButtonXP31)
        Me.Controls.Add(Me.ButtonXP32)
        Me.Controls.Add(Me.ButtonXP33)
        Me.Controls.Add(Me.ButtonXP34)
        Me.Controls.Add(Me.ButtonXP25)
        Me.Controls.Add(Me.ButtonXP26)
        Me.Controls.Add(Me.ButtonXP27)
        Me.Controls.Add(Me.ButtonXP28)
        Me.Controls.Add(Me.ButtonXP29)
        Me.Controls.Add(Me.ButtonXP20)
        Me.Controls.Add(Me.ButtonXP21)
        Me.Controls.Add(Me.ButtonXP22)
        Me.Controls.Add(Me.ButtonXP23)
        Me.Controls.Add(Me.ButtonXP24)
        Me.Controls.Add(Me.ButtonXP15)
        Me.Controls.Add(Me.ButtonXP16)
        Me.Controls.Add(Me.ButtonXP17)
        Me.Controls.Add(Me.ButtonXP18)
        Me.Controls.Add(Me.ButtonXP19)
        Me.Controls.Add(Me.ButtonXP10)
        Me.Controls.Add(Me.ButtonXP11)
        Me.Controls.Add(Me.ButtonXP12)
        Me.Controls.Add(Me.ButtonXP13)
        Me.Controls.Add(Me.ButtonXP14)
        Me.Controls.Add(Me.ButtonXP5)
        Me.Controls.Add(Me.ButtonXP6)
        Me.Controls.Add(Me.ButtonXP7)
        Me.Controls.Add(Me.ButtonXP8)
        Me.Controls.Add(Me.ButtonXP9)
        Me.Controls.Add(Me.ButtonXP4)
        Me.Controls.Add(Me.ButtonXP3)
        Me.Controls.Add(Me.ButtonXP2)
        Me.Controls.Add(Me.ButtonXP1)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.Name = "frmRSS4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دليل المواقع "
        Me.ResumeLayout(False)

    End Sub
End Class
