<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardKey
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
        Me.btnresults = New System.Windows.Forms.Button()
        Me.lblfrac1 = New System.Windows.Forms.Label()
        Me.lblfrac2 = New System.Windows.Forms.Label()
        Me.lblquestion = New System.Windows.Forms.Label()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.btnback = New System.Windows.Forms.Button()
        Me.btnstart = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbtrees = New System.Windows.Forms.GroupBox()
        Me.rbans2 = New System.Windows.Forms.RadioButton()
        Me.rbans1 = New System.Windows.Forms.RadioButton()
        Me.lblfrac3 = New System.Windows.Forms.Label()
        Me.lblfrac4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbanna = New System.Windows.Forms.PictureBox()
        Me.pbjean = New System.Windows.Forms.PictureBox()
        Me.gbtrees.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnresults
        '
        Me.btnresults.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnresults.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresults.Location = New System.Drawing.Point(75, 94)
        Me.btnresults.Name = "btnresults"
        Me.btnresults.Size = New System.Drawing.Size(739, 111)
        Me.btnresults.TabIndex = 55
        Me.btnresults.Text = "results"
        Me.btnresults.UseVisualStyleBackColor = False
        Me.btnresults.Visible = False
        '
        'lblfrac1
        '
        Me.lblfrac1.AutoSize = True
        Me.lblfrac1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac1.Location = New System.Drawing.Point(468, 247)
        Me.lblfrac1.Name = "lblfrac1"
        Me.lblfrac1.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac1.TabIndex = 53
        Me.lblfrac1.Text = "3"
        Me.lblfrac1.Visible = False
        '
        'lblfrac2
        '
        Me.lblfrac2.AutoSize = True
        Me.lblfrac2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac2.Location = New System.Drawing.Point(468, 278)
        Me.lblfrac2.Name = "lblfrac2"
        Me.lblfrac2.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac2.TabIndex = 52
        Me.lblfrac2.Text = "3"
        Me.lblfrac2.Visible = False
        '
        'lblquestion
        '
        Me.lblquestion.AutoSize = True
        Me.lblquestion.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblquestion.Location = New System.Drawing.Point(197, 259)
        Me.lblquestion.Name = "lblquestion"
        Me.lblquestion.Size = New System.Drawing.Size(239, 25)
        Me.lblquestion.TabIndex = 50
        Me.lblquestion.Text = "Is the following true?"
        Me.lblquestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblquestion.Visible = False
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnnext.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.Location = New System.Drawing.Point(363, 533)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(130, 121)
        Me.btnnext.TabIndex = 49
        Me.btnnext.Text = "Next Question"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'btnback
        '
        Me.btnback.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnback.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnback.Location = New System.Drawing.Point(850, 533)
        Me.btnback.Name = "btnback"
        Me.btnback.Size = New System.Drawing.Size(130, 121)
        Me.btnback.TabIndex = 48
        Me.btnback.Text = "Back to The Wizard Game"
        Me.btnback.UseVisualStyleBackColor = False
        '
        'btnstart
        '
        Me.btnstart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnstart.Font = New System.Drawing.Font("Futura Md BT", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstart.Location = New System.Drawing.Point(162, 139)
        Me.btnstart.Name = "btnstart"
        Me.btnstart.Size = New System.Drawing.Size(581, 83)
        Me.btnstart.TabIndex = 47
        Me.btnstart.Text = "Start"
        Me.btnstart.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 50)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Answer all 5 questions correctly to win a MAGICAL KEY!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This MAGIC" & _
            "AL KEY will be used to help unlock the SECRET TREASURE!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(458, 253)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 25)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "___"
        Me.Label3.Visible = False
        '
        'gbtrees
        '
        Me.gbtrees.Controls.Add(Me.rbans2)
        Me.gbtrees.Controls.Add(Me.rbans1)
        Me.gbtrees.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbtrees.Location = New System.Drawing.Point(280, 364)
        Me.gbtrees.Name = "gbtrees"
        Me.gbtrees.Size = New System.Drawing.Size(299, 79)
        Me.gbtrees.TabIndex = 51
        Me.gbtrees.TabStop = False
        Me.gbtrees.Text = "Choose an Answer"
        Me.gbtrees.Visible = False
        '
        'rbans2
        '
        Me.rbans2.AutoSize = True
        Me.rbans2.Location = New System.Drawing.Point(169, 24)
        Me.rbans2.Name = "rbans2"
        Me.rbans2.Size = New System.Drawing.Size(85, 29)
        Me.rbans2.TabIndex = 1
        Me.rbans2.TabStop = True
        Me.rbans2.Text = "False"
        Me.rbans2.UseVisualStyleBackColor = True
        '
        'rbans1
        '
        Me.rbans1.AutoSize = True
        Me.rbans1.Location = New System.Drawing.Point(6, 24)
        Me.rbans1.Name = "rbans1"
        Me.rbans1.Size = New System.Drawing.Size(77, 29)
        Me.rbans1.TabIndex = 0
        Me.rbans1.TabStop = True
        Me.rbans1.Text = "True"
        Me.rbans1.UseVisualStyleBackColor = True
        '
        'lblfrac3
        '
        Me.lblfrac3.AutoSize = True
        Me.lblfrac3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac3.Location = New System.Drawing.Point(554, 247)
        Me.lblfrac3.Name = "lblfrac3"
        Me.lblfrac3.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac3.TabIndex = 57
        Me.lblfrac3.Text = "3"
        Me.lblfrac3.Visible = False
        '
        'lblfrac4
        '
        Me.lblfrac4.AutoSize = True
        Me.lblfrac4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac4.Location = New System.Drawing.Point(554, 278)
        Me.lblfrac4.Name = "lblfrac4"
        Me.lblfrac4.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac4.TabIndex = 56
        Me.lblfrac4.Text = "3"
        Me.lblfrac4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(544, 253)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 25)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "___"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(509, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 25)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = ">"
        Me.Label6.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bridgecups
        Me.PictureBox1.Location = New System.Drawing.Point(617, 268)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(363, 218)
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'pbanna
        '
        Me.pbanna.BackgroundImage = My.Resources.Resources.Annasmall1
        Me.pbanna.Location = New System.Drawing.Point(12, 317)
        Me.pbanna.Name = "pbanna"
        Me.pbanna.Size = New System.Drawing.Size(197, 302)
        Me.pbanna.TabIndex = 116
        Me.pbanna.TabStop = False
        '
        'pbjean
        '
        Me.pbjean.BackgroundImage = My.Resources.Resources.jeansmall1
        Me.pbjean.Location = New System.Drawing.Point(8, 303)
        Me.pbjean.Name = "pbjean"
        Me.pbjean.Size = New System.Drawing.Size(201, 330)
        Me.pbjean.TabIndex = 115
        Me.pbjean.TabStop = False
        '
        'WizardKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbanna)
        Me.Controls.Add(Me.pbjean)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblfrac3)
        Me.Controls.Add(Me.lblfrac4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnresults)
        Me.Controls.Add(Me.lblfrac1)
        Me.Controls.Add(Me.lblfrac2)
        Me.Controls.Add(Me.lblquestion)
        Me.Controls.Add(Me.btnnext)
        Me.Controls.Add(Me.btnback)
        Me.Controls.Add(Me.btnstart)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.gbtrees)
        Me.Name = "WizardKey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WizardKey"
        Me.gbtrees.ResumeLayout(False)
        Me.gbtrees.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnresults As System.Windows.Forms.Button
    Friend WithEvents lblfrac1 As System.Windows.Forms.Label
    Friend WithEvents lblfrac2 As System.Windows.Forms.Label
    Friend WithEvents lblquestion As System.Windows.Forms.Label
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents btnback As System.Windows.Forms.Button
    Friend WithEvents btnstart As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents gbtrees As System.Windows.Forms.GroupBox
    Friend WithEvents rbans2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbans1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblfrac3 As System.Windows.Forms.Label
    Friend WithEvents lblfrac4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbanna As System.Windows.Forms.PictureBox
    Friend WithEvents pbjean As System.Windows.Forms.PictureBox
End Class
