<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class frmRSS2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRSS2))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.ForwardButton = New PinkieControls.ButtonXP
        Me.BackButton = New PinkieControls.ButtonXP
        Me.FullButton = New PinkieControls.ButtonXP
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 22
        Me.ListBox1.Location = New System.Drawing.Point(15, 13)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(754, 158)
        Me.ListBox1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 225)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(40, 34)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(754, 295)
        Me.WebBrowser1.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(316, 216)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(0, 22)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.Visible = False
        '
        'ForwardButton
        '
        Me.ForwardButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ForwardButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ForwardButton.DefaultScheme = True
        Me.ForwardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ForwardButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForwardButton.Hint = ""
        Me.ForwardButton.Location = New System.Drawing.Point(387, 179)
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ForwardButton.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.ForwardButton.Size = New System.Drawing.Size(38, 34)
        Me.ForwardButton.TabIndex = 462
        Me.ForwardButton.Text = "<"
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackButton.DefaultScheme = True
        Me.BackButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BackButton.Hint = ""
        Me.BackButton.Location = New System.Drawing.Point(343, 179)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BackButton.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.BackButton.Size = New System.Drawing.Size(38, 34)
        Me.BackButton.TabIndex = 461
        Me.BackButton.Text = ">"
        '
        'FullButton
        '
        Me.FullButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FullButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FullButton.DefaultScheme = True
        Me.FullButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FullButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FullButton.Hint = ""
        Me.FullButton.Location = New System.Drawing.Point(633, 179)
        Me.FullButton.Name = "FullButton"
        Me.FullButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FullButton.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.FullButton.Size = New System.Drawing.Size(136, 34)
        Me.FullButton.TabIndex = 460
        Me.FullButton.Text = "تفاصيل الخبر"
        '
        'frmRSSFeedReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 534)
        Me.Controls.Add(Me.ForwardButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.FullButton)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRSSFeedReader"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "عارض الاخبار"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ForwardButton As PinkieControls.ButtonXP
    Friend WithEvents BackButton As PinkieControls.ButtonXP
    Friend WithEvents FullButton As PinkieControls.ButtonXP

End Class
