<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecretDoor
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
        Me.btnlevel3 = New System.Windows.Forms.Button()
        Me.btnlevel2 = New System.Windows.Forms.Button()
        Me.btnlevel1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnmap = New System.Windows.Forms.Button()
        Me.btnkey = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pbopen = New System.Windows.Forms.PictureBox()
        Me.lock2 = New System.Windows.Forms.PictureBox()
        Me.lock3 = New System.Windows.Forms.PictureBox()
        Me.lock4 = New System.Windows.Forms.PictureBox()
        Me.lock1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnlevel3
        '
        Me.btnlevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel3.Location = New System.Drawing.Point(599, 273)
        Me.btnlevel3.Name = "btnlevel3"
        Me.btnlevel3.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel3.TabIndex = 16
        Me.btnlevel3.Text = "Level 3"
        Me.btnlevel3.UseVisualStyleBackColor = False
        '
        'btnlevel2
        '
        Me.btnlevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel2.Location = New System.Drawing.Point(431, 273)
        Me.btnlevel2.Name = "btnlevel2"
        Me.btnlevel2.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel2.TabIndex = 15
        Me.btnlevel2.Text = "Level 2"
        Me.btnlevel2.UseVisualStyleBackColor = False
        '
        'btnlevel1
        '
        Me.btnlevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlevel1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlevel1.Location = New System.Drawing.Point(264, 273)
        Me.btnlevel1.Name = "btnlevel1"
        Me.btnlevel1.Size = New System.Drawing.Size(130, 121)
        Me.btnlevel1.TabIndex = 14
        Me.btnlevel1.Text = "Level 1"
        Me.btnlevel1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(386, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 45)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Secret Door"
        '
        'btnmap
        '
        Me.btnmap.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmap.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmap.Location = New System.Drawing.Point(264, 500)
        Me.btnmap.Name = "btnmap"
        Me.btnmap.Size = New System.Drawing.Size(465, 92)
        Me.btnmap.TabIndex = 20
        Me.btnmap.Text = "Back to the Treasure Map"
        Me.btnmap.UseVisualStyleBackColor = False
        '
        'btnkey
        '
        Me.btnkey.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnkey.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnkey.Location = New System.Drawing.Point(264, 400)
        Me.btnkey.Name = "btnkey"
        Me.btnkey.Size = New System.Drawing.Size(465, 92)
        Me.btnkey.TabIndex = 23
        Me.btnkey.Text = "MAGICAL KEY! " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Be Careful, you only get one chance " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to try and win the " & _
            "key!)"
        Me.btnkey.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 800
        '
        'Timer2
        '
        Me.Timer2.Interval = 800
        '
        'Timer3
        '
        Me.Timer3.Interval = 800
        '
        'Timer4
        '
        Me.Timer4.Interval = 800
        '
        'pbopen
        '
        Me.pbopen.BackgroundImage = My.Resources.Resources.ldooropen
        Me.pbopen.Location = New System.Drawing.Point(35, 40)
        Me.pbopen.Name = "pbopen"
        Me.pbopen.Size = New System.Drawing.Size(214, 225)
        Me.pbopen.TabIndex = 30
        Me.pbopen.TabStop = False
        '
        'lock2
        '
        Me.lock2.BackgroundImage = My.Resources.Resources.lock2
        Me.lock2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lock2.Location = New System.Drawing.Point(107, 127)
        Me.lock2.Name = "lock2"
        Me.lock2.Size = New System.Drawing.Size(70, 73)
        Me.lock2.TabIndex = 29
        Me.lock2.TabStop = False
        '
        'lock3
        '
        Me.lock3.BackgroundImage = My.Resources.Resources.lock3
        Me.lock3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lock3.Location = New System.Drawing.Point(107, 127)
        Me.lock3.Name = "lock3"
        Me.lock3.Size = New System.Drawing.Size(70, 73)
        Me.lock3.TabIndex = 28
        Me.lock3.TabStop = False
        '
        'lock4
        '
        Me.lock4.BackgroundImage = My.Resources.Resources.lock4
        Me.lock4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lock4.Location = New System.Drawing.Point(107, 127)
        Me.lock4.Name = "lock4"
        Me.lock4.Size = New System.Drawing.Size(70, 73)
        Me.lock4.TabIndex = 27
        Me.lock4.TabStop = False
        '
        'lock1
        '
        Me.lock1.BackgroundImage = My.Resources.Resources.lock
        Me.lock1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lock1.Location = New System.Drawing.Point(107, 127)
        Me.lock1.Name = "lock1"
        Me.lock1.Size = New System.Drawing.Size(70, 73)
        Me.lock1.TabIndex = 26
        Me.lock1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.lock5display
        Me.PictureBox2.Location = New System.Drawing.Point(747, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(219, 225)
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.lock1display
        Me.PictureBox1.Location = New System.Drawing.Point(35, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(214, 225)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Timer5
        '
        Me.Timer5.Interval = 800
        '
        'SecretDoor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbopen)
        Me.Controls.Add(Me.lock2)
        Me.Controls.Add(Me.lock3)
        Me.Controls.Add(Me.lock4)
        Me.Controls.Add(Me.lock1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnkey)
        Me.Controls.Add(Me.btnmap)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnlevel3)
        Me.Controls.Add(Me.btnlevel2)
        Me.Controls.Add(Me.btnlevel1)
        Me.Name = "SecretDoor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SecretDoor"
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnlevel3 As System.Windows.Forms.Button
    Friend WithEvents btnlevel2 As System.Windows.Forms.Button
    Friend WithEvents btnlevel1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnmap As System.Windows.Forms.Button
    Friend WithEvents btnkey As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lock1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lock4 As System.Windows.Forms.PictureBox
    Friend WithEvents lock3 As System.Windows.Forms.PictureBox
    Friend WithEvents lock2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents pbopen As System.Windows.Forms.PictureBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
