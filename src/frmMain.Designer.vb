<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.txtMD5 = New System.Windows.Forms.TextBox()
        Me.cmdCopy = New System.Windows.Forms.Button()
        Me.txtCompare = New System.Windows.Forms.TextBox()
        Me.txtFilePath = New System.Windows.Forms.TextBox()
        Me.cmdCompareHash = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.lblMatch = New System.Windows.Forms.Label()
        Me.lblClip = New System.Windows.Forms.Label()
        Me.cmdAbout = New System.Windows.Forms.Button()
        Me.cmdSettings = New System.Windows.Forms.Button()
        Me.picMain = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMD5
        '
        Me.txtMD5.Enabled = False
        Me.txtMD5.Location = New System.Drawing.Point(9, 88)
        Me.txtMD5.Name = "txtMD5"
        Me.txtMD5.Size = New System.Drawing.Size(294, 20)
        Me.txtMD5.TabIndex = 0
        '
        'cmdCopy
        '
        Me.cmdCopy.Location = New System.Drawing.Point(9, 153)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(102, 32)
        Me.cmdCopy.TabIndex = 2
        Me.cmdCopy.Text = "&Copy Hash"
        Me.cmdCopy.UseVisualStyleBackColor = True
        '
        'txtCompare
        '
        Me.txtCompare.Location = New System.Drawing.Point(9, 126)
        Me.txtCompare.Name = "txtCompare"
        Me.txtCompare.Size = New System.Drawing.Size(294, 20)
        Me.txtCompare.TabIndex = 3
        '
        'txtFilePath
        '
        Me.txtFilePath.Enabled = False
        Me.txtFilePath.Location = New System.Drawing.Point(9, 24)
        Me.txtFilePath.Multiline = True
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(294, 45)
        Me.txtFilePath.TabIndex = 4
        '
        'cmdCompareHash
        '
        Me.cmdCompareHash.Location = New System.Drawing.Point(306, 146)
        Me.cmdCompareHash.Name = "cmdCompareHash"
        Me.cmdCompareHash.Size = New System.Drawing.Size(96, 44)
        Me.cmdCompareHash.TabIndex = 5
        Me.cmdCompareHash.Text = "&Compare"
        Me.cmdCompareHash.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(161, 153)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(102, 32)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lblMatch
        '
        Me.lblMatch.AutoSize = True
        Me.lblMatch.BackColor = System.Drawing.Color.Transparent
        Me.lblMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatch.Location = New System.Drawing.Point(302, 144)
        Me.lblMatch.Name = "lblMatch"
        Me.lblMatch.Size = New System.Drawing.Size(113, 37)
        Me.lblMatch.TabIndex = 7
        Me.lblMatch.Text = "Match!"
        Me.lblMatch.Visible = False
        '
        'lblClip
        '
        Me.lblClip.AutoSize = True
        Me.lblClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblClip.Location = New System.Drawing.Point(123, 111)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(180, 13)
        Me.lblClip.TabIndex = 8
        Me.lblClip.Text = "Clipboard Was Pasted Automatically!"
        Me.lblClip.Visible = False
        '
        'cmdAbout
        '
        Me.cmdAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbout.Location = New System.Drawing.Point(269, 153)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(32, 32)
        Me.cmdAbout.TabIndex = 10
        Me.cmdAbout.Text = "?"
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'cmdSettings
        '
        Me.cmdSettings.Image = My.Resources.Resources.wrench1
        Me.cmdSettings.Location = New System.Drawing.Point(120, 152)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(32, 32)
        Me.cmdSettings.TabIndex = 9
        Me.cmdSettings.UseVisualStyleBackColor = True
        '
        'picMain
        '
        Me.picMain.ErrorImage = Nothing
        Me.picMain.Image = My.Resources.Resources.cross
        Me.picMain.Location = New System.Drawing.Point(309, 25)
        Me.picMain.Name = "picMain"
        Me.picMain.Size = New System.Drawing.Size(96, 96)
        Me.picMain.TabIndex = 6
        Me.picMain.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "File:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Calculated Hash"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Provided Hash"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdSettings)
        Me.Controls.Add(Me.lblClip)
        Me.Controls.Add(Me.lblMatch)
        Me.Controls.Add(Me.picMain)
        Me.Controls.Add(Me.cmdCompareHash)
        Me.Controls.Add(Me.txtFilePath)
        Me.Controls.Add(Me.txtCompare)
        Me.Controls.Add(Me.cmdCopy)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.txtMD5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MD5 Hasher - Fabrikam Tools - V"
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMD5 As System.Windows.Forms.TextBox
    Friend WithEvents cmdCopy As System.Windows.Forms.Button
    Friend WithEvents txtCompare As System.Windows.Forms.TextBox
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents cmdCompareHash As System.Windows.Forms.Button
    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblMatch As System.Windows.Forms.Label
    Friend WithEvents lblClip As System.Windows.Forms.Label
    Friend WithEvents cmdSettings As System.Windows.Forms.Button
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
