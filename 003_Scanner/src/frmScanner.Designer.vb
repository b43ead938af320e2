<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScanner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScanner))
        Me.PictureBox = New System.Windows.Forms.PictureBox
        Me.PathTextbox = New System.Windows.Forms.TextBox
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.ScannerButton = New System.Windows.Forms.Button
        Me.PathLabel = New System.Windows.Forms.Label
        Me.PathButton = New System.Windows.Forms.Button
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox
        '
        Me.PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox.Location = New System.Drawing.Point(16, 53)
        Me.PictureBox.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(759, 386)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox.TabIndex = 2
        Me.PictureBox.TabStop = False
        '
        'PathTextbox
        '
        Me.PathTextbox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextbox.Location = New System.Drawing.Point(167, 14)
        Me.PathTextbox.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.PathTextbox.Name = "PathTextbox"
        Me.PathTextbox.Size = New System.Drawing.Size(608, 25)
        Me.PathTextbox.TabIndex = 3
        '
        'ScannerButton
        '
        Me.ScannerButton.Location = New System.Drawing.Point(589, 459)
        Me.ScannerButton.Name = "ScannerButton"
        Me.ScannerButton.Size = New System.Drawing.Size(186, 59)
        Me.ScannerButton.TabIndex = 6
        Me.ScannerButton.Text = "سحب الصورة"
        Me.ScannerButton.UseVisualStyleBackColor = True
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Location = New System.Drawing.Point(12, 17)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(94, 22)
        Me.PathLabel.TabIndex = 8
        Me.PathLabel.Text = "مسار الصورة"
        '
        'PathButton
        '
        Me.PathButton.Location = New System.Drawing.Point(112, 17)
        Me.PathButton.Name = "PathButton"
        Me.PathButton.Size = New System.Drawing.Size(46, 23)
        Me.PathButton.TabIndex = 9
        Me.PathButton.Text = "****"
        Me.PathButton.UseVisualStyleBackColor = True
        '
        'frmScanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 530)
        Me.Controls.Add(Me.PathButton)
        Me.Controls.Add(Me.PathLabel)
        Me.Controls.Add(Me.ScannerButton)
        Me.Controls.Add(Me.PathTextbox)
        Me.Controls.Add(Me.PictureBox)
        Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.Name = "frmScanner"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الاسكانر العربى"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PathTextbox As System.Windows.Forms.TextBox
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ScannerButton As System.Windows.Forms.Button
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents PathButton As System.Windows.Forms.Button

End Class
