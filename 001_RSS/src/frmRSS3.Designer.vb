<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRSS3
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
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.URLLabel = New System.Windows.Forms.Label
        Me.URLTextBox = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.AddButton = New PinkieControls.ButtonXP
        Me.RunButton = New PinkieControls.ButtonXP
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(15, 16)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(100, 22)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "اسم المصدر"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(190, 13)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(390, 30)
        Me.NameTextBox.TabIndex = 1
        '
        'URLLabel
        '
        Me.URLLabel.AutoSize = True
        Me.URLLabel.Location = New System.Drawing.Point(15, 56)
        Me.URLLabel.Name = "URLLabel"
        Me.URLLabel.Size = New System.Drawing.Size(120, 22)
        Me.URLLabel.TabIndex = 2
        Me.URLLabel.Text = "عنوان المصدر RSS"
        '
        'URLTextBox
        '
        Me.URLTextBox.Location = New System.Drawing.Point(190, 53)
        Me.URLTextBox.Name = "URLTextBox"
        Me.URLTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.URLTextBox.Size = New System.Drawing.Size(390, 30)
        Me.URLTextBox.TabIndex = 3
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 22
        Me.ListBox1.Location = New System.Drawing.Point(15, 135)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(565, 180)
        Me.ListBox1.TabIndex = 6
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddButton.DefaultScheme = True
        Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AddButton.Hint = ""
        Me.AddButton.Location = New System.Drawing.Point(444, 93)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AddButton.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.AddButton.Size = New System.Drawing.Size(136, 34)
        Me.AddButton.TabIndex = 4
        Me.AddButton.Text = "اضافة"
        '
        'RunButton
        '
        Me.RunButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RunButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunButton.DefaultScheme = True
        Me.RunButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RunButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RunButton.Hint = ""
        Me.RunButton.Location = New System.Drawing.Point(302, 93)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RunButton.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.RunButton.Size = New System.Drawing.Size(136, 34)
        Me.RunButton.TabIndex = 5
        Me.RunButton.Text = "تشغيل"
        '
        'frmRSS3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(595, 330)
        Me.Controls.Add(Me.RunButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.URLTextBox)
        Me.Controls.Add(Me.URLLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRSS3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اضافة و تشغيل مصدر اخبارى RSS جديد"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents URLLabel As System.Windows.Forms.Label
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As PinkieControls.ButtonXP
    Friend WithEvents RunButton As PinkieControls.ButtonXP

End Class
