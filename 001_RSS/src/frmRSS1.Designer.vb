Partial Class frmRSS1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRSS1))
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator117 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1004 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1005 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator62 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1009 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator64 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator65 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator66 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1012 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator67 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1015 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator68 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1016 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator69 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1017 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator70 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1018 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1019 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS1020 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator84 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator118 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3004 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3006 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3008 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3009 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3012 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3013 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3015 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3016 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator80 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator119 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4004 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4005 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4006 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4008 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4009 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator72 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator73 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator74 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4012 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator95 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator120 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS131 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS132 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS133 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS134 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS135 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS136 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS137 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS138 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator121 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS501 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS502 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator76 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS503 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator129 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS504 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator130 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS505 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator133 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator122 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator71 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator77 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator78 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator79 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator81 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator82 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator131 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator132 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator83 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator123 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8005 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8006 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS8011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator75 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator124 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator63 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator92 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS111 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator134 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS112 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS113 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator127 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator128 = New System.Windows.Forms.ToolStripSeparator()
        Me.RSSNotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel1.SuspendLayout()
        Me.CMS.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Interval = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 41)
        Me.Panel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 29)
        Me.Label1.TabIndex = 0
        '
        'CMS
        '
        Me.CMS.BackColor = System.Drawing.Color.White
        Me.CMS.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator117, Me.CMS1, Me.ToolStripSeparator118, Me.CMS2, Me.ToolStripSeparator119, Me.CMS3, Me.ToolStripSeparator120, Me.CMS13, Me.ToolStripSeparator121, Me.CMS4, Me.ToolStripSeparator122, Me.CMS5, Me.ToolStripSeparator123, Me.CMS8, Me.ToolStripSeparator124, Me.CMS14, Me.ToolStripSeparator63, Me.CMS11, Me.ToolStripSeparator127, Me.CMS12, Me.ToolStripSeparator128})
        Me.CMS.Name = "CMNUS"
        Me.CMS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMS.Size = New System.Drawing.Size(344, 330)
        Me.CMS.Text = "الشريط الاخبارى"
        '
        'ToolStripSeparator117
        '
        Me.ToolStripSeparator117.Name = "ToolStripSeparator117"
        Me.ToolStripSeparator117.Size = New System.Drawing.Size(340, 6)
        '
        'CMS1
        '
        Me.CMS1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator55, Me.CMS1001, Me.ToolStripSeparator56, Me.CMS1002, Me.ToolStripSeparator57, Me.CMS1003, Me.ToolStripSeparator59, Me.CMS1004, Me.ToolStripSeparator58, Me.CMS1005, Me.ToolStripSeparator60, Me.CMS1007, Me.ToolStripSeparator62, Me.CMS1009, Me.ToolStripSeparator64, Me.CMS1010, Me.ToolStripSeparator65, Me.CMS1011, Me.ToolStripSeparator66, Me.CMS1012, Me.ToolStripSeparator67, Me.CMS1015, Me.ToolStripSeparator68, Me.CMS1016, Me.ToolStripSeparator69, Me.CMS1017, Me.ToolStripSeparator70, Me.CMS1018, Me.ToolStripSeparator1, Me.CMS1019, Me.ToolStripSeparator4, Me.CMS1020, Me.ToolStripSeparator84})
        Me.CMS1.Name = "CMS1"
        Me.CMS1.Size = New System.Drawing.Size(343, 26)
        Me.CMS1.Text = "الاخبار السياسية"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1001
        '
        Me.CMS1001.Name = "CMS1001"
        Me.CMS1001.Size = New System.Drawing.Size(210, 26)
        Me.CMS1001.Text = "الجزيرة"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1002
        '
        Me.CMS1002.Name = "CMS1002"
        Me.CMS1002.Size = New System.Drawing.Size(210, 26)
        Me.CMS1002.Text = "العربية"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1003
        '
        Me.CMS1003.Name = "CMS1003"
        Me.CMS1003.Size = New System.Drawing.Size(210, 26)
        Me.CMS1003.Text = "النيل"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1004
        '
        Me.CMS1004.Name = "CMS1004"
        Me.CMS1004.Size = New System.Drawing.Size(210, 26)
        Me.CMS1004.Text = "بى بى سى"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1005
        '
        Me.CMS1005.Name = "CMS1005"
        Me.CMS1005.Size = New System.Drawing.Size(210, 26)
        Me.CMS1005.Text = "سى ان ان"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1007
        '
        Me.CMS1007.Name = "CMS1007"
        Me.CMS1007.Size = New System.Drawing.Size(210, 26)
        Me.CMS1007.Text = "المنار"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1009
        '
        Me.CMS1009.Name = "CMS1009"
        Me.CMS1009.Size = New System.Drawing.Size(210, 26)
        Me.CMS1009.Text = "الاسلام اليوم"
        '
        'ToolStripSeparator64
        '
        Me.ToolStripSeparator64.Name = "ToolStripSeparator64"
        Me.ToolStripSeparator64.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1010
        '
        Me.CMS1010.Name = "CMS1010"
        Me.CMS1010.Size = New System.Drawing.Size(210, 26)
        Me.CMS1010.Text = "المفكرة الاسلامية"
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        Me.ToolStripSeparator65.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1011
        '
        Me.CMS1011.Name = "CMS1011"
        Me.CMS1011.Size = New System.Drawing.Size(210, 26)
        Me.CMS1011.Text = "الاخبار العالمية"
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        Me.ToolStripSeparator66.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1012
        '
        Me.CMS1012.Name = "CMS1012"
        Me.CMS1012.Size = New System.Drawing.Size(210, 26)
        Me.CMS1012.Text = "الانتقاد"
        '
        'ToolStripSeparator67
        '
        Me.ToolStripSeparator67.Name = "ToolStripSeparator67"
        Me.ToolStripSeparator67.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1015
        '
        Me.CMS1015.Name = "CMS1015"
        Me.CMS1015.Size = New System.Drawing.Size(210, 26)
        Me.CMS1015.Text = "أخبار سياسية عالمية"
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        Me.ToolStripSeparator68.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1016
        '
        Me.CMS1016.Name = "CMS1016"
        Me.CMS1016.Size = New System.Drawing.Size(210, 26)
        Me.CMS1016.Text = "أخبار سياسية عربية"
        '
        'ToolStripSeparator69
        '
        Me.ToolStripSeparator69.Name = "ToolStripSeparator69"
        Me.ToolStripSeparator69.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1017
        '
        Me.CMS1017.Name = "CMS1017"
        Me.CMS1017.Size = New System.Drawing.Size(210, 26)
        Me.CMS1017.Text = "وكالة الانباء الفرنسية"
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        Me.ToolStripSeparator70.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1018
        '
        Me.CMS1018.Name = "CMS1018"
        Me.CMS1018.Size = New System.Drawing.Size(210, 26)
        Me.CMS1018.Text = "مصراوى"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1019
        '
        Me.CMS1019.Name = "CMS1019"
        Me.CMS1019.Size = New System.Drawing.Size(210, 26)
        Me.CMS1019.Text = "محيط"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(207, 6)
        '
        'CMS1020
        '
        Me.CMS1020.Name = "CMS1020"
        Me.CMS1020.Size = New System.Drawing.Size(210, 26)
        Me.CMS1020.Text = "جوجل"
        '
        'ToolStripSeparator84
        '
        Me.ToolStripSeparator84.Name = "ToolStripSeparator84"
        Me.ToolStripSeparator84.Size = New System.Drawing.Size(207, 6)
        '
        'ToolStripSeparator118
        '
        Me.ToolStripSeparator118.Name = "ToolStripSeparator118"
        Me.ToolStripSeparator118.Size = New System.Drawing.Size(340, 6)
        '
        'CMS2
        '
        Me.CMS2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator42, Me.CMS3001, Me.ToolStripSeparator40, Me.CMS3002, Me.ToolStripSeparator41, Me.CMS3003, Me.ToolStripSeparator43, Me.CMS3004, Me.ToolStripSeparator44, Me.CMS3006, Me.ToolStripSeparator46, Me.CMS3008, Me.ToolStripSeparator47, Me.CMS3009, Me.ToolStripSeparator48, Me.CMS3010, Me.ToolStripSeparator49, Me.CMS3011, Me.ToolStripSeparator50, Me.CMS3012, Me.ToolStripSeparator51, Me.CMS3013, Me.ToolStripSeparator52, Me.CMS3014, Me.ToolStripSeparator53, Me.CMS3015, Me.ToolStripSeparator54, Me.CMS3016, Me.ToolStripSeparator80})
        Me.CMS2.Name = "CMS2"
        Me.CMS2.Size = New System.Drawing.Size(343, 26)
        Me.CMS2.Text = "الاخبار الاقتصادية"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3001
        '
        Me.CMS3001.Name = "CMS3001"
        Me.CMS3001.Size = New System.Drawing.Size(246, 26)
        Me.CMS3001.Text = "العربية"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3002
        '
        Me.CMS3002.Name = "CMS3002"
        Me.CMS3002.Size = New System.Drawing.Size(246, 26)
        Me.CMS3002.Text = "النيل"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3003
        '
        Me.CMS3003.Name = "CMS3003"
        Me.CMS3003.Size = New System.Drawing.Size(246, 26)
        Me.CMS3003.Text = "سى ان ان"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3004
        '
        Me.CMS3004.Name = "CMS3004"
        Me.CMS3004.Size = New System.Drawing.Size(246, 26)
        Me.CMS3004.Text = "البنك الاهلى المصرى"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3006
        '
        Me.CMS3006.Name = "CMS3006"
        Me.CMS3006.Size = New System.Drawing.Size(246, 26)
        Me.CMS3006.Text = "النشرة الاقتصادية"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3008
        '
        Me.CMS3008.Name = "CMS3008"
        Me.CMS3008.Size = New System.Drawing.Size(246, 26)
        Me.CMS3008.Text = "أخبار مالية"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3009
        '
        Me.CMS3009.Name = "CMS3009"
        Me.CMS3009.Size = New System.Drawing.Size(246, 26)
        Me.CMS3009.Text = "أخبار البترول"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3010
        '
        Me.CMS3010.Name = "CMS3010"
        Me.CMS3010.Size = New System.Drawing.Size(246, 26)
        Me.CMS3010.Text = "أخبار الشركات"
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3011
        '
        Me.CMS3011.Name = "CMS3011"
        Me.CMS3011.Size = New System.Drawing.Size(246, 26)
        Me.CMS3011.Text = "أخبار العقارات و الإنشاءات"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3012
        '
        Me.CMS3012.Name = "CMS3012"
        Me.CMS3012.Size = New System.Drawing.Size(246, 26)
        Me.CMS3012.Text = "أخبار التمويل الشخصي"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3013
        '
        Me.CMS3013.Name = "CMS3013"
        Me.CMS3013.Size = New System.Drawing.Size(246, 26)
        Me.CMS3013.Text = "أخبار الإقتصاد  الخليجى"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3014
        '
        Me.CMS3014.Name = "CMS3014"
        Me.CMS3014.Size = New System.Drawing.Size(246, 26)
        Me.CMS3014.Text = "أخبار أسواق المال الخليجية"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3015
        '
        Me.CMS3015.Name = "CMS3015"
        Me.CMS3015.Size = New System.Drawing.Size(246, 26)
        Me.CMS3015.Text = "أخبار الشركات الخليجية"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(243, 6)
        '
        'CMS3016
        '
        Me.CMS3016.Name = "CMS3016"
        Me.CMS3016.Size = New System.Drawing.Size(246, 26)
        Me.CMS3016.Text = "بى بى سى"
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        Me.ToolStripSeparator80.Size = New System.Drawing.Size(243, 6)
        '
        'ToolStripSeparator119
        '
        Me.ToolStripSeparator119.Name = "ToolStripSeparator119"
        Me.ToolStripSeparator119.Size = New System.Drawing.Size(340, 6)
        '
        'CMS3
        '
        Me.CMS3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator33, Me.CMS4001, Me.ToolStripSeparator34, Me.CMS4002, Me.ToolStripSeparator35, Me.CMS4003, Me.ToolStripSeparator36, Me.CMS4004, Me.ToolStripSeparator37, Me.CMS4005, Me.ToolStripSeparator38, Me.CMS4006, Me.ToolStripSeparator39, Me.CMS4007, Me.ToolStripSeparator45, Me.CMS4008, Me.ToolStripSeparator5, Me.CMS4009, Me.ToolStripSeparator72, Me.CMS4010, Me.ToolStripSeparator73, Me.CMS4011, Me.ToolStripSeparator74, Me.CMS4012, Me.ToolStripSeparator95})
        Me.CMS3.Name = "CMS3"
        Me.CMS3.Size = New System.Drawing.Size(343, 26)
        Me.CMS3.Text = "الاخبار الرياضية"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4001
        '
        Me.CMS4001.Name = "CMS4001"
        Me.CMS4001.Size = New System.Drawing.Size(189, 26)
        Me.CMS4001.Text = "العربية"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4002
        '
        Me.CMS4002.Name = "CMS4002"
        Me.CMS4002.Size = New System.Drawing.Size(189, 26)
        Me.CMS4002.Text = "النيل"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4003
        '
        Me.CMS4003.Name = "CMS4003"
        Me.CMS4003.Size = New System.Drawing.Size(189, 26)
        Me.CMS4003.Text = "سى ان ان"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4004
        '
        Me.CMS4004.Name = "CMS4004"
        Me.CMS4004.Size = New System.Drawing.Size(189, 26)
        Me.CMS4004.Text = "منتدى الرياضة"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4005
        '
        Me.CMS4005.Name = "CMS4005"
        Me.CMS4005.Size = New System.Drawing.Size(189, 26)
        Me.CMS4005.Text = "أخبار الرياضة"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4006
        '
        Me.CMS4006.Name = "CMS4006"
        Me.CMS4006.Size = New System.Drawing.Size(189, 26)
        Me.CMS4006.Text = "الجريدة الكويتية"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4007
        '
        Me.CMS4007.Name = "CMS4007"
        Me.CMS4007.Size = New System.Drawing.Size(189, 26)
        Me.CMS4007.Text = "النهار اللبنانية"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4008
        '
        Me.CMS4008.Name = "CMS4008"
        Me.CMS4008.Size = New System.Drawing.Size(189, 26)
        Me.CMS4008.Text = "الوطن السعودية"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4009
        '
        Me.CMS4009.Name = "CMS4009"
        Me.CMS4009.Size = New System.Drawing.Size(189, 26)
        Me.CMS4009.Text = "الرياض السعودية"
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        Me.ToolStripSeparator72.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4010
        '
        Me.CMS4010.Name = "CMS4010"
        Me.CMS4010.Size = New System.Drawing.Size(189, 26)
        Me.CMS4010.Text = "الجزيرة السعودية"
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        Me.ToolStripSeparator73.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4011
        '
        Me.CMS4011.Name = "CMS4011"
        Me.CMS4011.Size = New System.Drawing.Size(189, 26)
        Me.CMS4011.Text = "الاحداث السودانية"
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        Me.ToolStripSeparator74.Size = New System.Drawing.Size(186, 6)
        '
        'CMS4012
        '
        Me.CMS4012.Name = "CMS4012"
        Me.CMS4012.Size = New System.Drawing.Size(189, 26)
        Me.CMS4012.Text = "بى بى سى"
        '
        'ToolStripSeparator95
        '
        Me.ToolStripSeparator95.Name = "ToolStripSeparator95"
        Me.ToolStripSeparator95.Size = New System.Drawing.Size(186, 6)
        '
        'ToolStripSeparator120
        '
        Me.ToolStripSeparator120.Name = "ToolStripSeparator120"
        Me.ToolStripSeparator120.Size = New System.Drawing.Size(340, 6)
        '
        'CMS13
        '
        Me.CMS13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator24, Me.CMS131, Me.ToolStripSeparator25, Me.CMS132, Me.ToolStripSeparator26, Me.CMS133, Me.ToolStripSeparator27, Me.CMS134, Me.ToolStripSeparator28, Me.CMS135, Me.ToolStripSeparator29, Me.CMS136, Me.ToolStripSeparator30, Me.CMS137, Me.ToolStripSeparator31, Me.CMS138, Me.ToolStripSeparator32})
        Me.CMS13.Name = "CMS13"
        Me.CMS13.Size = New System.Drawing.Size(343, 26)
        Me.CMS13.Text = "الاخبار الفنية و الادبية"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(215, 6)
        '
        'CMS131
        '
        Me.CMS131.Name = "CMS131"
        Me.CMS131.Size = New System.Drawing.Size(218, 26)
        Me.CMS131.Text = "أخبار الممثلين"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(215, 6)
        '
        'CMS132
        '
        Me.CMS132.Name = "CMS132"
        Me.CMS132.Size = New System.Drawing.Size(218, 26)
        Me.CMS132.Text = "أخبار سينمائية"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(215, 6)
        '
        'CMS133
        '
        Me.CMS133.Name = "CMS133"
        Me.CMS133.Size = New System.Drawing.Size(218, 26)
        Me.CMS133.Text = "أخبار المسلسلات"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(215, 6)
        '
        'CMS134
        '
        Me.CMS134.Name = "CMS134"
        Me.CMS134.Size = New System.Drawing.Size(218, 26)
        Me.CMS134.Text = "أخبار غنائية"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(215, 6)
        '
        'CMS135
        '
        Me.CMS135.Name = "CMS135"
        Me.CMS135.Size = New System.Drawing.Size(218, 26)
        Me.CMS135.Text = "أخبار كتاب العرب"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(215, 6)
        '
        'CMS136
        '
        Me.CMS136.Name = "CMS136"
        Me.CMS136.Size = New System.Drawing.Size(218, 26)
        Me.CMS136.Text = "أخبار الشعر والشعراء "
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(215, 6)
        '
        'CMS137
        '
        Me.CMS137.Name = "CMS137"
        Me.CMS137.Size = New System.Drawing.Size(218, 26)
        Me.CMS137.Text = "أخبار الإعلام و الإعلان"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(215, 6)
        '
        'CMS138
        '
        Me.CMS138.Name = "CMS138"
        Me.CMS138.Size = New System.Drawing.Size(218, 26)
        Me.CMS138.Text = "المجلة العربية"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(215, 6)
        '
        'ToolStripSeparator121
        '
        Me.ToolStripSeparator121.Name = "ToolStripSeparator121"
        Me.ToolStripSeparator121.Size = New System.Drawing.Size(340, 6)
        '
        'CMS4
        '
        Me.CMS4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator13, Me.CMS41, Me.ToolStripSeparator14, Me.CMS42, Me.ToolStripSeparator15, Me.CMS43, Me.ToolStripSeparator16, Me.CMS44, Me.ToolStripSeparator17, Me.CMS45, Me.ToolStripSeparator18, Me.CMS46, Me.ToolStripSeparator19, Me.CMS47, Me.ToolStripSeparator20, Me.CMS48, Me.ToolStripSeparator21, Me.CMS49, Me.ToolStripSeparator22, Me.CMS50, Me.ToolStripSeparator23, Me.CMS501, Me.ToolStripSeparator61, Me.CMS502, Me.ToolStripSeparator76, Me.CMS503, Me.ToolStripSeparator129, Me.CMS504, Me.ToolStripSeparator130, Me.CMS505, Me.ToolStripSeparator133})
        Me.CMS4.Name = "CMS4"
        Me.CMS4.Size = New System.Drawing.Size(343, 26)
        Me.CMS4.Text = "الاخبار العلمية"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(304, 6)
        '
        'CMS41
        '
        Me.CMS41.Name = "CMS41"
        Me.CMS41.Size = New System.Drawing.Size(307, 26)
        Me.CMS41.Text = "النيل"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(304, 6)
        '
        'CMS42
        '
        Me.CMS42.Name = "CMS42"
        Me.CMS42.Size = New System.Drawing.Size(307, 26)
        Me.CMS42.Text = "سى ان ان"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(304, 6)
        '
        'CMS43
        '
        Me.CMS43.Name = "CMS43"
        Me.CMS43.Size = New System.Drawing.Size(307, 26)
        Me.CMS43.Text = "أخبار الانترنت"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(304, 6)
        '
        'CMS44
        '
        Me.CMS44.Name = "CMS44"
        Me.CMS44.Size = New System.Drawing.Size(307, 26)
        Me.CMS44.Text = "أخبار العلوم و التكنولوجيا"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(304, 6)
        '
        'CMS45
        '
        Me.CMS45.Name = "CMS45"
        Me.CMS45.Size = New System.Drawing.Size(307, 26)
        Me.CMS45.Text = "أخبار السيارات"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(304, 6)
        '
        'CMS46
        '
        Me.CMS46.Name = "CMS46"
        Me.CMS46.Size = New System.Drawing.Size(307, 26)
        Me.CMS46.Text = "أخبار المعارض و المهرجانات العالمية"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(304, 6)
        '
        'CMS47
        '
        Me.CMS47.Name = "CMS47"
        Me.CMS47.Size = New System.Drawing.Size(307, 26)
        Me.CMS47.Text = "الصحة"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(304, 6)
        '
        'CMS48
        '
        Me.CMS48.Name = "CMS48"
        Me.CMS48.Size = New System.Drawing.Size(307, 26)
        Me.CMS48.Text = "أخبار الرعاية و الصحة"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(304, 6)
        '
        'CMS49
        '
        Me.CMS49.Name = "CMS49"
        Me.CMS49.Size = New System.Drawing.Size(307, 26)
        Me.CMS49.Text = "أخبار البيئة"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(304, 6)
        '
        'CMS50
        '
        Me.CMS50.Name = "CMS50"
        Me.CMS50.Size = New System.Drawing.Size(307, 26)
        Me.CMS50.Text = "العالم اليوم"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(304, 6)
        '
        'CMS501
        '
        Me.CMS501.Name = "CMS501"
        Me.CMS501.Size = New System.Drawing.Size(307, 26)
        Me.CMS501.Text = "البوابة العربية"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(304, 6)
        '
        'CMS502
        '
        Me.CMS502.Name = "CMS502"
        Me.CMS502.Size = New System.Drawing.Size(307, 26)
        Me.CMS502.Text = "خصوبة دوت كوم"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        Me.ToolStripSeparator76.Size = New System.Drawing.Size(304, 6)
        '
        'CMS503
        '
        Me.CMS503.Name = "CMS503"
        Me.CMS503.Size = New System.Drawing.Size(307, 26)
        Me.CMS503.Text = "بى بى سى"
        '
        'ToolStripSeparator129
        '
        Me.ToolStripSeparator129.Name = "ToolStripSeparator129"
        Me.ToolStripSeparator129.Size = New System.Drawing.Size(304, 6)
        '
        'CMS504
        '
        Me.CMS504.Name = "CMS504"
        Me.CMS504.Size = New System.Drawing.Size(307, 26)
        Me.CMS504.Text = "استشارات طبية"
        '
        'ToolStripSeparator130
        '
        Me.ToolStripSeparator130.Name = "ToolStripSeparator130"
        Me.ToolStripSeparator130.Size = New System.Drawing.Size(304, 6)
        '
        'CMS505
        '
        Me.CMS505.Name = "CMS505"
        Me.CMS505.Size = New System.Drawing.Size(307, 26)
        Me.CMS505.Text = "الثقافة الجنسية"
        '
        'ToolStripSeparator133
        '
        Me.ToolStripSeparator133.Name = "ToolStripSeparator133"
        Me.ToolStripSeparator133.Size = New System.Drawing.Size(304, 6)
        '
        'ToolStripSeparator122
        '
        Me.ToolStripSeparator122.Name = "ToolStripSeparator122"
        Me.ToolStripSeparator122.Size = New System.Drawing.Size(340, 6)
        '
        'CMS5
        '
        Me.CMS5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator71, Me.CMS51, Me.ToolStripSeparator77, Me.CMS52, Me.ToolStripSeparator78, Me.CMS53, Me.ToolStripSeparator79, Me.CMS54, Me.ToolStripSeparator81, Me.CMS55, Me.ToolStripSeparator82, Me.CMS56, Me.ToolStripSeparator131, Me.CMS57, Me.ToolStripSeparator132, Me.CMS58, Me.ToolStripSeparator83})
        Me.CMS5.Name = "CMS5"
        Me.CMS5.Size = New System.Drawing.Size(343, 26)
        Me.CMS5.Text = "الاخبار الاسلامية"
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        Me.ToolStripSeparator71.Size = New System.Drawing.Size(153, 6)
        '
        'CMS51
        '
        Me.CMS51.Name = "CMS51"
        Me.CMS51.Size = New System.Drawing.Size(156, 26)
        Me.CMS51.Text = "الاسلام اليوم"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        Me.ToolStripSeparator77.Size = New System.Drawing.Size(153, 6)
        '
        'CMS52
        '
        Me.CMS52.Name = "CMS52"
        Me.CMS52.Size = New System.Drawing.Size(156, 26)
        Me.CMS52.Text = "المسلم"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        Me.ToolStripSeparator78.Size = New System.Drawing.Size(153, 6)
        '
        'CMS53
        '
        Me.CMS53.Name = "CMS53"
        Me.CMS53.Size = New System.Drawing.Size(156, 26)
        Me.CMS53.Text = "عبير الاسلام"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        Me.ToolStripSeparator79.Size = New System.Drawing.Size(153, 6)
        '
        'CMS54
        '
        Me.CMS54.Name = "CMS54"
        Me.CMS54.Size = New System.Drawing.Size(156, 26)
        Me.CMS54.Text = "أخبار دينية"
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        Me.ToolStripSeparator81.Size = New System.Drawing.Size(153, 6)
        '
        'CMS55
        '
        Me.CMS55.Name = "CMS55"
        Me.CMS55.Size = New System.Drawing.Size(156, 26)
        Me.CMS55.Text = "الزين"
        '
        'ToolStripSeparator82
        '
        Me.ToolStripSeparator82.Name = "ToolStripSeparator82"
        Me.ToolStripSeparator82.Size = New System.Drawing.Size(153, 6)
        '
        'CMS56
        '
        Me.CMS56.Name = "CMS56"
        Me.CMS56.Size = New System.Drawing.Size(156, 26)
        Me.CMS56.Text = "العاطون"
        '
        'ToolStripSeparator131
        '
        Me.ToolStripSeparator131.Name = "ToolStripSeparator131"
        Me.ToolStripSeparator131.Size = New System.Drawing.Size(153, 6)
        '
        'CMS57
        '
        Me.CMS57.Name = "CMS57"
        Me.CMS57.Size = New System.Drawing.Size(156, 26)
        Me.CMS57.Text = "طرب"
        '
        'ToolStripSeparator132
        '
        Me.ToolStripSeparator132.Name = "ToolStripSeparator132"
        Me.ToolStripSeparator132.Size = New System.Drawing.Size(153, 6)
        '
        'CMS58
        '
        Me.CMS58.Name = "CMS58"
        Me.CMS58.Size = New System.Drawing.Size(156, 26)
        Me.CMS58.Text = "عمرو خالد"
        '
        'ToolStripSeparator83
        '
        Me.ToolStripSeparator83.Name = "ToolStripSeparator83"
        Me.ToolStripSeparator83.Size = New System.Drawing.Size(153, 6)
        '
        'ToolStripSeparator123
        '
        Me.ToolStripSeparator123.Name = "ToolStripSeparator123"
        Me.ToolStripSeparator123.Size = New System.Drawing.Size(340, 6)
        '
        'CMS8
        '
        Me.CMS8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.CMS8002, Me.ToolStripSeparator7, Me.CMS8003, Me.ToolStripSeparator8, Me.CMS8005, Me.ToolStripSeparator9, Me.CMS8006, Me.ToolStripSeparator10, Me.CMS8007, Me.ToolStripSeparator11, Me.CMS8010, Me.ToolStripSeparator12, Me.CMS8011, Me.ToolStripSeparator75})
        Me.CMS8.Name = "CMS8"
        Me.CMS8.Size = New System.Drawing.Size(343, 26)
        Me.CMS8.Text = "الاخبار المنوعة"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8002
        '
        Me.CMS8002.Name = "CMS8002"
        Me.CMS8002.Size = New System.Drawing.Size(216, 26)
        Me.CMS8002.Text = "تقارير و مقالات"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8003
        '
        Me.CMS8003.Name = "CMS8003"
        Me.CMS8003.Size = New System.Drawing.Size(216, 26)
        Me.CMS8003.Text = "أخبار طريفة"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8005
        '
        Me.CMS8005.Name = "CMS8005"
        Me.CMS8005.Size = New System.Drawing.Size(216, 26)
        Me.CMS8005.Text = "أخبار الموضة"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8006
        '
        Me.CMS8006.Name = "CMS8006"
        Me.CMS8006.Size = New System.Drawing.Size(216, 26)
        Me.CMS8006.Text = "أخبار الألعاب"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8007
        '
        Me.CMS8007.Name = "CMS8007"
        Me.CMS8007.Size = New System.Drawing.Size(216, 26)
        Me.CMS8007.Text = "أخبار المرأة"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8010
        '
        Me.CMS8010.Name = "CMS8010"
        Me.CMS8010.Size = New System.Drawing.Size(216, 26)
        Me.CMS8010.Text = "أخبار السياحة و السفر"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(213, 6)
        '
        'CMS8011
        '
        Me.CMS8011.Name = "CMS8011"
        Me.CMS8011.Size = New System.Drawing.Size(216, 26)
        Me.CMS8011.Text = "استشارات قانونية"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        Me.ToolStripSeparator75.Size = New System.Drawing.Size(213, 6)
        '
        'ToolStripSeparator124
        '
        Me.ToolStripSeparator124.Name = "ToolStripSeparator124"
        Me.ToolStripSeparator124.Size = New System.Drawing.Size(340, 6)
        '
        'CMS14
        '
        Me.CMS14.Name = "CMS14"
        Me.CMS14.Size = New System.Drawing.Size(343, 26)
        Me.CMS14.Text = "اضافة و تشغيل مصدر اخبارى RSS جديد"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(340, 6)
        '
        'CMS11
        '
        Me.CMS11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator92, Me.CMS111, Me.ToolStripSeparator134, Me.CMS112, Me.ToolStripSeparator2, Me.CMS113, Me.ToolStripSeparator3})
        Me.CMS11.Name = "CMS11"
        Me.CMS11.Size = New System.Drawing.Size(343, 26)
        Me.CMS11.Text = "خيارات البرنامج"
        '
        'ToolStripSeparator92
        '
        Me.ToolStripSeparator92.Name = "ToolStripSeparator92"
        Me.ToolStripSeparator92.Size = New System.Drawing.Size(177, 6)
        '
        'CMS111
        '
        Me.CMS111.Name = "CMS111"
        Me.CMS111.Size = New System.Drawing.Size(180, 26)
        Me.CMS111.Text = "دليل المواقع "
        '
        'ToolStripSeparator134
        '
        Me.ToolStripSeparator134.Name = "ToolStripSeparator134"
        Me.ToolStripSeparator134.Size = New System.Drawing.Size(177, 6)
        '
        'CMS112
        '
        Me.CMS112.Checked = True
        Me.CMS112.CheckOnClick = True
        Me.CMS112.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CMS112.Name = "CMS112"
        Me.CMS112.Size = New System.Drawing.Size(180, 26)
        Me.CMS112.Text = "الشريط الاخبارى"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'CMS113
        '
        Me.CMS113.Checked = True
        Me.CMS113.CheckOnClick = True
        Me.CMS113.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CMS113.Name = "CMS113"
        Me.CMS113.Size = New System.Drawing.Size(180, 26)
        Me.CMS113.Text = "عارض الاخبار"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'ToolStripSeparator127
        '
        Me.ToolStripSeparator127.Name = "ToolStripSeparator127"
        Me.ToolStripSeparator127.Size = New System.Drawing.Size(340, 6)
        '
        'CMS12
        '
        Me.CMS12.Name = "CMS12"
        Me.CMS12.Size = New System.Drawing.Size(343, 26)
        Me.CMS12.Text = "انهاء"
        '
        'ToolStripSeparator128
        '
        Me.ToolStripSeparator128.Name = "ToolStripSeparator128"
        Me.ToolStripSeparator128.Size = New System.Drawing.Size(340, 6)
        '
        'RSSNotifyIcon
        '
        Me.RSSNotifyIcon.ContextMenuStrip = Me.CMS
        Me.RSSNotifyIcon.Icon = CType(resources.GetObject("RSSNotifyIcon.Icon"), System.Drawing.Icon)
        Me.RSSNotifyIcon.Text = "RSSv11"
        Me.RSSNotifyIcon.Visible = True
        '
        'frmRSS1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(15.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(796, 41)
        Me.ContextMenuStrip = Me.CMS
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Name = "frmRSS1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RSSFeedReader"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.CMS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
