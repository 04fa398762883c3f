<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecretDoorLevel1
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
        Me.btnsecretdoor = New System.Windows.Forms.Button()
        Me.btntry = New System.Windows.Forms.Button()
        Me.btnanswer = New System.Windows.Forms.Button()
        Me.lblwhole = New System.Windows.Forms.Label()
        Me.lbltop = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblbottom = New System.Windows.Forms.Label()
        Me.lock1 = New System.Windows.Forms.PictureBox()
        Me.pbopen = New System.Windows.Forms.PictureBox()
        Me.gblocks = New System.Windows.Forms.GroupBox()
        Me.lock4 = New System.Windows.Forms.PictureBox()
        Me.lock3 = New System.Windows.Forms.PictureBox()
        Me.lock2 = New System.Windows.Forms.PictureBox()
        Me.lblden3 = New System.Windows.Forms.Label()
        Me.lblden2 = New System.Windows.Forms.Label()
        Me.lblden1 = New System.Windows.Forms.Label()
        Me.rblock3 = New System.Windows.Forms.RadioButton()
        Me.rblock2 = New System.Windows.Forms.RadioButton()
        Me.rblock1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gblocks.SuspendLayout()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(450, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Level 1"
        '
        'btnsecretdoor
        '
        Me.btnsecretdoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsecretdoor.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsecretdoor.Location = New System.Drawing.Point(707, 465)
        Me.btnsecretdoor.Name = "btnsecretdoor"
        Me.btnsecretdoor.Size = New System.Drawing.Size(122, 101)
        Me.btnsecretdoor.TabIndex = 39
        Me.btnsecretdoor.Text = "Back to The Secret Door Game"
        Me.btnsecretdoor.UseVisualStyleBackColor = False
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(707, 358)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 38
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'btnanswer
        '
        Me.btnanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer.Location = New System.Drawing.Point(707, 254)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer.TabIndex = 36
        Me.btnanswer.Text = "Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'lblwhole
        '
        Me.lblwhole.AutoSize = True
        Me.lblwhole.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwhole.Location = New System.Drawing.Point(393, 129)
        Me.lblwhole.Name = "lblwhole"
        Me.lblwhole.Size = New System.Drawing.Size(26, 25)
        Me.lblwhole.TabIndex = 35
        Me.lblwhole.Text = "a"
        '
        'lbltop
        '
        Me.lbltop.AutoSize = True
        Me.lbltop.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltop.Location = New System.Drawing.Point(479, 126)
        Me.lbltop.Name = "lbltop"
        Me.lbltop.Size = New System.Drawing.Size(19, 25)
        Me.lbltop.TabIndex = 34
        Me.lbltop.Text = "t"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(148, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(685, 125)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "On the secret door there is a combination lock." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To open the door you must t" & _
    "urn the lock " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a and ___ times." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Choose the fraction comb" & _
    "ination that will open the secret door." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbottom
        '
        Me.lblbottom.AutoSize = True
        Me.lblbottom.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbottom.Location = New System.Drawing.Point(477, 154)
        Me.lblbottom.Name = "lblbottom"
        Me.lblbottom.Size = New System.Drawing.Size(26, 25)
        Me.lblbottom.TabIndex = 33
        Me.lblbottom.Text = "b"
        '
        'lock1
        '
        Me.lock1.BackgroundImage = My.Resources.Resources.l1lock1
        Me.lock1.Location = New System.Drawing.Point(136, 192)
        Me.lock1.Name = "lock1"
        Me.lock1.Size = New System.Drawing.Size(121, 117)
        Me.lock1.TabIndex = 50
        Me.lock1.TabStop = False
        '
        'pbopen
        '
        Me.pbopen.BackgroundImage = My.Resources.Resources.l1unlock
        Me.pbopen.Location = New System.Drawing.Point(0, 91)
        Me.pbopen.Name = "pbopen"
        Me.pbopen.Size = New System.Drawing.Size(390, 298)
        Me.pbopen.TabIndex = 49
        Me.pbopen.TabStop = False
        '
        'gblocks
        '
        Me.gblocks.BackgroundImage = My.Resources.Resources.lock1aa1
        Me.gblocks.Controls.Add(Me.lock3)
        Me.gblocks.Controls.Add(Me.lock2)
        Me.gblocks.Controls.Add(Me.lblden3)
        Me.gblocks.Controls.Add(Me.lblden2)
        Me.gblocks.Controls.Add(Me.lock4)
        Me.gblocks.Controls.Add(Me.lblden1)
        Me.gblocks.Controls.Add(Me.pbopen)
        Me.gblocks.Controls.Add(Me.lock1)
        Me.gblocks.Controls.Add(Me.rblock3)
        Me.gblocks.Controls.Add(Me.rblock2)
        Me.gblocks.Controls.Add(Me.rblock1)
        Me.gblocks.Controls.Add(Me.Label4)
        Me.gblocks.Controls.Add(Me.Label3)
        Me.gblocks.Controls.Add(Me.Label5)
        Me.gblocks.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblocks.ForeColor = System.Drawing.Color.Black
        Me.gblocks.Location = New System.Drawing.Point(186, 230)
        Me.gblocks.Name = "gblocks"
        Me.gblocks.Size = New System.Drawing.Size(390, 389)
        Me.gblocks.TabIndex = 37
        Me.gblocks.TabStop = False
        Me.gblocks.Text = "Fraction Combinations"
        '
        'lock4
        '
        Me.lock4.BackgroundImage = My.Resources.Resources.l1lock4
        Me.lock4.Location = New System.Drawing.Point(139, 192)
        Me.lock4.Name = "lock4"
        Me.lock4.Size = New System.Drawing.Size(118, 117)
        Me.lock4.TabIndex = 48
        Me.lock4.TabStop = False
        '
        'lock3
        '
        Me.lock3.BackgroundImage = My.Resources.Resources.l1lock3
        Me.lock3.Location = New System.Drawing.Point(139, 192)
        Me.lock3.Name = "lock3"
        Me.lock3.Size = New System.Drawing.Size(121, 117)
        Me.lock3.TabIndex = 47
        Me.lock3.TabStop = False
        '
        'lock2
        '
        Me.lock2.BackgroundImage = My.Resources.Resources.l1lock2
        Me.lock2.Location = New System.Drawing.Point(143, 192)
        Me.lock2.Name = "lock2"
        Me.lock2.Size = New System.Drawing.Size(114, 117)
        Me.lock2.TabIndex = 40
        Me.lock2.TabStop = False
        '
        'lblden3
        '
        Me.lblden3.AutoSize = True
        Me.lblden3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblden3.Location = New System.Drawing.Point(341, 59)
        Me.lblden3.Name = "lblden3"
        Me.lblden3.Size = New System.Drawing.Size(26, 25)
        Me.lblden3.TabIndex = 46
        Me.lblden3.Text = "b"
        '
        'lblden2
        '
        Me.lblden2.AutoSize = True
        Me.lblden2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblden2.Location = New System.Drawing.Point(186, 57)
        Me.lblden2.Name = "lblden2"
        Me.lblden2.Size = New System.Drawing.Size(26, 25)
        Me.lblden2.TabIndex = 45
        Me.lblden2.Text = "b"
        '
        'lblden1
        '
        Me.lblden1.AutoSize = True
        Me.lblden1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblden1.Location = New System.Drawing.Point(23, 57)
        Me.lblden1.Name = "lblden1"
        Me.lblden1.Size = New System.Drawing.Size(26, 25)
        Me.lblden1.TabIndex = 44
        Me.lblden1.Text = "b"
        '
        'rblock3
        '
        Me.rblock3.AutoSize = True
        Me.rblock3.Location = New System.Drawing.Point(324, 24)
        Me.rblock3.Name = "rblock3"
        Me.rblock3.Size = New System.Drawing.Size(43, 29)
        Me.rblock3.TabIndex = 2
        Me.rblock3.TabStop = True
        Me.rblock3.Text = "3"
        Me.rblock3.UseVisualStyleBackColor = True
        '
        'rblock2
        '
        Me.rblock2.AutoSize = True
        Me.rblock2.Location = New System.Drawing.Point(169, 24)
        Me.rblock2.Name = "rblock2"
        Me.rblock2.Size = New System.Drawing.Size(43, 29)
        Me.rblock2.TabIndex = 1
        Me.rblock2.TabStop = True
        Me.rblock2.Text = "2"
        Me.rblock2.UseVisualStyleBackColor = True
        '
        'rblock1
        '
        Me.rblock1.AutoSize = True
        Me.rblock1.Location = New System.Drawing.Point(6, 24)
        Me.rblock1.Name = "rblock1"
        Me.rblock1.Size = New System.Drawing.Size(43, 29)
        Me.rblock1.TabIndex = 0
        Me.rblock1.TabStop = True
        Me.rblock1.Text = "1"
        Me.rblock1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 25)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "___"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 25)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "___"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(331, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 25)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "___"
        '
        'SecretDoorLevel1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.btnsecretdoor)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gblocks)
        Me.Controls.Add(Me.btnanswer)
        Me.Controls.Add(Me.lblwhole)
        Me.Controls.Add(Me.lbltop)
        Me.Controls.Add(Me.lblbottom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "SecretDoorLevel1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SecretDoorLevel1"
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gblocks.ResumeLayout(False)
        Me.gblocks.PerformLayout()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnsecretdoor As System.Windows.Forms.Button
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gblocks As System.Windows.Forms.GroupBox
    Friend WithEvents rblock3 As System.Windows.Forms.RadioButton
    Friend WithEvents rblock2 As System.Windows.Forms.RadioButton
    Friend WithEvents rblock1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents lblwhole As System.Windows.Forms.Label
    Friend WithEvents lbltop As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblbottom As System.Windows.Forms.Label
    Friend WithEvents lblden3 As System.Windows.Forms.Label
    Friend WithEvents lblden2 As System.Windows.Forms.Label
    Friend WithEvents lblden1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lock2 As System.Windows.Forms.PictureBox
    Friend WithEvents lock3 As System.Windows.Forms.PictureBox
    Friend WithEvents lock4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbopen As System.Windows.Forms.PictureBox
    Friend WithEvents lock1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
