<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class config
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdRegAdd = New System.Windows.Forms.Button()
        Me.cmdRegDel = New System.Windows.Forms.Button()
        Me.cmdSendAdd = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdSendDel = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(425, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Important Note"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "These options allow you to add shortcuts to various parts of your system.  You wil" & _
            "l need to have administrators access in order to use many of these options.  "
        '
        'cmdRegAdd
        '
        Me.cmdRegAdd.Location = New System.Drawing.Point(11, 72)
        Me.cmdRegAdd.Name = "cmdRegAdd"
        Me.cmdRegAdd.Size = New System.Drawing.Size(128, 33)
        Me.cmdRegAdd.TabIndex = 1
        Me.cmdRegAdd.Text = "Add To Registry"
        Me.cmdRegAdd.UseVisualStyleBackColor = True
        '
        'cmdRegDel
        '
        Me.cmdRegDel.Location = New System.Drawing.Point(11, 111)
        Me.cmdRegDel.Name = "cmdRegDel"
        Me.cmdRegDel.Size = New System.Drawing.Size(128, 33)
        Me.cmdRegDel.TabIndex = 2
        Me.cmdRegDel.Text = "Remove From Registry"
        Me.cmdRegDel.UseVisualStyleBackColor = True
        '
        'cmdSendAdd
        '
        Me.cmdSendAdd.Location = New System.Drawing.Point(11, 150)
        Me.cmdSendAdd.Name = "cmdSendAdd"
        Me.cmdSendAdd.Size = New System.Drawing.Size(128, 33)
        Me.cmdSendAdd.TabIndex = 3
        Me.cmdSendAdd.Text = "Add To SendTo"
        Me.cmdSendAdd.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(145, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(243, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Create a right click context menu option for all files"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(243, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Remove right click context menu option for all files"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Add shortcut to the send to menu"
        '
        'cmdSendDel
        '
        Me.cmdSendDel.Location = New System.Drawing.Point(11, 189)
        Me.cmdSendDel.Name = "cmdSendDel"
        Me.cmdSendDel.Size = New System.Drawing.Size(128, 33)
        Me.cmdSendDel.TabIndex = 7
        Me.cmdSendDel.Text = "Remove From SendTo"
        Me.cmdSendDel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(145, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(196, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Remove shortcut from the send to menu"
        '
        'config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 229)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdSendDel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdSendAdd)
        Me.Controls.Add(Me.cmdRegDel)
        Me.Controls.Add(Me.cmdRegAdd)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "config"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Use Northwind Labs - MD5 Hasher - Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdRegAdd As System.Windows.Forms.Button
    Friend WithEvents cmdRegDel As System.Windows.Forms.Button
    Friend WithEvents cmdSendAdd As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdSendDel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
