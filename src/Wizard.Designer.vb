<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wizard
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnlevel3 = New System.Windows.Forms.Button()
        Me.btnlevel2 = New System.Windows.Forms.Button()
        Me.btnlevel1 = New System.Windows.Forms.Button()
        Me.btnmap = New System.Windows.Forms.Button()
        Me.btnkey = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pbwand = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbwand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(385, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 45)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "The Wizard"
        '
        'btnlevel3
        '
        Me.btnlevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel3.Location = New System.Drawing.Point(599, 305)
        Me.btnlevel3.Name = "btnlevel3"
        Me.btnlevel3.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel3.TabIndex = 22
        Me.btnlevel3.Text = "Level 3"
        Me.btnlevel3.UseVisualStyleBackColor = False
        '
        'btnlevel2
        '
        Me.btnlevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel2.Location = New System.Drawing.Point(431, 305)
        Me.btnlevel2.Name = "btnlevel2"
        Me.btnlevel2.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel2.TabIndex = 21
        Me.btnlevel2.Text = "Level 2"
        Me.btnlevel2.UseVisualStyleBackColor = False
        '
        'btnlevel1
        '
        Me.btnlevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel1.Location = New System.Drawing.Point(264, 305)
        Me.btnlevel1.Name = "btnlevel1"
        Me.btnlevel1.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel1.TabIndex = 20
        Me.btnlevel1.Text = "Level 1"
        Me.btnlevel1.UseVisualStyleBackColor = False
        '
        'btnmap
        '
        Me.btnmap.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmap.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmap.Location = New System.Drawing.Point(264, 530)
        Me.btnmap.Name = "btnmap"
        Me.btnmap.Size = New System.Drawing.Size(465, 92)
        Me.btnmap.TabIndex = 26
        Me.btnmap.Text = "Back to the Treasure Map"
        Me.btnmap.UseVisualStyleBackColor = False
        '
        'btnkey
        '
        Me.btnkey.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnkey.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnkey.Location = New System.Drawing.Point(264, 432)
        Me.btnkey.Name = "btnkey"
        Me.btnkey.Size = New System.Drawing.Size(465, 92)
        Me.btnkey.TabIndex = 29
        Me.btnkey.Text = "MAGICAL KEY! " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Be Careful, you only get one chance " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to try and win the key!)"
        Me.btnkey.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.bridge22
        Me.PictureBox3.Location = New System.Drawing.Point(311, 57)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(377, 233)
        Me.PictureBox3.TabIndex = 124
        Me.PictureBox3.TabStop = False
        '
        'pbwand
        '
        Me.pbwand.BackgroundImage = My.Resources.Resources.wandswitch
        Me.pbwand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbwand.Location = New System.Drawing.Point(169, 141)
        Me.pbwand.Name = "pbwand"
        Me.pbwand.Size = New System.Drawing.Size(55, 87)
        Me.pbwand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbwand.TabIndex = 123
        Me.pbwand.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.wizardswitch
        Me.PictureBox2.Location = New System.Drawing.Point(41, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(183, 362)
        Me.PictureBox2.TabIndex = 122
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.cup21
        Me.PictureBox1.Location = New System.Drawing.Point(809, 295)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 131)
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 75
        '
        'Timer2
        '
        Me.Timer2.Interval = 75
        '
        'Wizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.pbwand)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnkey)
        Me.Controls.Add(Me.btnmap)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnlevel3)
        Me.Controls.Add(Me.btnlevel2)
        Me.Controls.Add(Me.btnlevel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Wizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wizard"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbwand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnlevel3 As System.Windows.Forms.Button
    Friend WithEvents btnlevel2 As System.Windows.Forms.Button
    Friend WithEvents btnlevel1 As System.Windows.Forms.Button
    Friend WithEvents btnmap As System.Windows.Forms.Button
    Friend WithEvents btnkey As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbwand As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
