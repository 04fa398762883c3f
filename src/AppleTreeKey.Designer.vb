<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppleTreeKey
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnstart = New System.Windows.Forms.Button()
        Me.btnback = New System.Windows.Forms.Button()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.lblquestion = New System.Windows.Forms.Label()
        Me.gbtrees = New System.Windows.Forms.GroupBox()
        Me.lblans2 = New System.Windows.Forms.Label()
        Me.lblans3 = New System.Windows.Forms.Label()
        Me.lblans1 = New System.Windows.Forms.Label()
        Me.rbans3 = New System.Windows.Forms.RadioButton()
        Me.rbans2 = New System.Windows.Forms.RadioButton()
        Me.rbans1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblfrac2 = New System.Windows.Forms.Label()
        Me.lblfrac1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnresults = New System.Windows.Forms.Button()
        Me.pbanna = New System.Windows.Forms.PictureBox()
        Me.pbjean = New System.Windows.Forms.PictureBox()
        Me.gbtrees.SuspendLayout()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(127, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Answer all 5 questions correctly to win a MAGICAL KEY!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This MAGICAL KEY will be used to hel" & _
    "p unlock the SECRET TREASURE!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnstart
        '
        Me.btnstart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnstart.Font = New System.Drawing.Font("Futura Md BT", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstart.Location = New System.Drawing.Point(219, 148)
        Me.btnstart.Name = "btnstart"
        Me.btnstart.Size = New System.Drawing.Size(581, 83)
        Me.btnstart.TabIndex = 1
        Me.btnstart.Text = "Start"
        Me.btnstart.UseVisualStyleBackColor = False
        '
        'btnback
        '
        Me.btnback.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnback.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnback.Location = New System.Drawing.Point(850, 533)
        Me.btnback.Name = "btnback"
        Me.btnback.Size = New System.Drawing.Size(130, 121)
        Me.btnback.TabIndex = 2
        Me.btnback.Text = "Back to The Apple Tree Game"
        Me.btnback.UseVisualStyleBackColor = False
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnnext.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.Location = New System.Drawing.Point(420, 533)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(130, 121)
        Me.btnnext.TabIndex = 3
        Me.btnnext.Text = "Next Question"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'lblquestion
        '
        Me.lblquestion.AutoSize = True
        Me.lblquestion.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblquestion.Location = New System.Drawing.Point(248, 259)
        Me.lblquestion.Name = "lblquestion"
        Me.lblquestion.Size = New System.Drawing.Size(438, 25)
        Me.lblquestion.TabIndex = 4
        Me.lblquestion.Text = "Choose the fraction that is equivalent to"
        Me.lblquestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblquestion.Visible = False
        '
        'gbtrees
        '
        Me.gbtrees.Controls.Add(Me.lblans2)
        Me.gbtrees.Controls.Add(Me.lblans3)
        Me.gbtrees.Controls.Add(Me.lblans1)
        Me.gbtrees.Controls.Add(Me.rbans3)
        Me.gbtrees.Controls.Add(Me.rbans2)
        Me.gbtrees.Controls.Add(Me.rbans1)
        Me.gbtrees.Controls.Add(Me.Label2)
        Me.gbtrees.Controls.Add(Me.Label4)
        Me.gbtrees.Controls.Add(Me.Label5)
        Me.gbtrees.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbtrees.Location = New System.Drawing.Point(258, 332)
        Me.gbtrees.Name = "gbtrees"
        Me.gbtrees.Size = New System.Drawing.Size(500, 143)
        Me.gbtrees.TabIndex = 29
        Me.gbtrees.TabStop = False
        Me.gbtrees.Text = "Choose an Answer"
        Me.gbtrees.Visible = False
        '
        'lblans2
        '
        Me.lblans2.AutoSize = True
        Me.lblans2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblans2.Location = New System.Drawing.Point(185, 58)
        Me.lblans2.Name = "lblans2"
        Me.lblans2.Size = New System.Drawing.Size(25, 25)
        Me.lblans2.TabIndex = 37
        Me.lblans2.Text = "3"
        '
        'lblans3
        '
        Me.lblans3.AutoSize = True
        Me.lblans3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblans3.Location = New System.Drawing.Point(354, 58)
        Me.lblans3.Name = "lblans3"
        Me.lblans3.Size = New System.Drawing.Size(25, 25)
        Me.lblans3.TabIndex = 36
        Me.lblans3.Text = "3"
        '
        'lblans1
        '
        Me.lblans1.AutoSize = True
        Me.lblans1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblans1.Location = New System.Drawing.Point(22, 56)
        Me.lblans1.Name = "lblans1"
        Me.lblans1.Size = New System.Drawing.Size(25, 25)
        Me.lblans1.TabIndex = 33
        Me.lblans1.Text = "3"
        '
        'rbans3
        '
        Me.rbans3.AutoSize = True
        Me.rbans3.Location = New System.Drawing.Point(339, 24)
        Me.rbans3.Name = "rbans3"
        Me.rbans3.Size = New System.Drawing.Size(43, 29)
        Me.rbans3.TabIndex = 2
        Me.rbans3.TabStop = True
        Me.rbans3.Text = "1"
        Me.rbans3.UseVisualStyleBackColor = True
        '
        'rbans2
        '
        Me.rbans2.AutoSize = True
        Me.rbans2.Location = New System.Drawing.Point(169, 24)
        Me.rbans2.Name = "rbans2"
        Me.rbans2.Size = New System.Drawing.Size(43, 29)
        Me.rbans2.TabIndex = 1
        Me.rbans2.TabStop = True
        Me.rbans2.Text = "1"
        Me.rbans2.UseVisualStyleBackColor = True
        '
        'rbans1
        '
        Me.rbans1.AutoSize = True
        Me.rbans1.Location = New System.Drawing.Point(6, 24)
        Me.rbans1.Name = "rbans1"
        Me.rbans1.Size = New System.Drawing.Size(43, 29)
        Me.rbans1.TabIndex = 0
        Me.rbans1.TabStop = True
        Me.rbans1.Text = "1"
        Me.rbans1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 25)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "___"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(175, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 25)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "___"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(344, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 25)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "___"
        '
        'lblfrac2
        '
        Me.lblfrac2.AutoSize = True
        Me.lblfrac2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac2.Location = New System.Drawing.Point(702, 284)
        Me.lblfrac2.Name = "lblfrac2"
        Me.lblfrac2.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac2.TabIndex = 30
        Me.lblfrac2.Text = "3"
        Me.lblfrac2.Visible = False
        '
        'lblfrac1
        '
        Me.lblfrac1.AutoSize = True
        Me.lblfrac1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac1.Location = New System.Drawing.Point(702, 253)
        Me.lblfrac1.Name = "lblfrac1"
        Me.lblfrac1.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac1.TabIndex = 31
        Me.lblfrac1.Text = "3"
        Me.lblfrac1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(692, 259)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 25)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "___"
        Me.Label3.Visible = False
        '
        'btnresults
        '
        Me.btnresults.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnresults.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresults.Location = New System.Drawing.Point(132, 103)
        Me.btnresults.Name = "btnresults"
        Me.btnresults.Size = New System.Drawing.Size(739, 111)
        Me.btnresults.TabIndex = 34
        Me.btnresults.Text = "results"
        Me.btnresults.UseVisualStyleBackColor = False
        Me.btnresults.Visible = False
        '
        'pbanna
        '
        Me.pbanna.BackgroundImage = My.Resources.Resources.Annasmall1
        Me.pbanna.Location = New System.Drawing.Point(26, 307)
        Me.pbanna.Name = "pbanna"
        Me.pbanna.Size = New System.Drawing.Size(197, 305)
        Me.pbanna.TabIndex = 72
        Me.pbanna.TabStop = False
        '
        'pbjean
        '
        Me.pbjean.BackgroundImage = My.Resources.Resources.jeansmall1
        Me.pbjean.Location = New System.Drawing.Point(26, 296)
        Me.pbjean.Name = "pbjean"
        Me.pbjean.Size = New System.Drawing.Size(201, 333)
        Me.pbjean.TabIndex = 71
        Me.pbjean.TabStop = False
        '
        'AppleTreeKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbanna)
        Me.Controls.Add(Me.pbjean)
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
        Me.Name = "AppleTreeKey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppleTreeKey"
        Me.gbtrees.ResumeLayout(False)
        Me.gbtrees.PerformLayout()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnstart As System.Windows.Forms.Button
    Friend WithEvents btnback As System.Windows.Forms.Button
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents lblquestion As System.Windows.Forms.Label
    Friend WithEvents gbtrees As System.Windows.Forms.GroupBox
    Friend WithEvents rbans2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbans1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblfrac2 As System.Windows.Forms.Label
    Friend WithEvents lblfrac1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblans2 As System.Windows.Forms.Label
    Friend WithEvents lblans1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnresults As System.Windows.Forms.Button
    Friend WithEvents lblans3 As System.Windows.Forms.Label
    Friend WithEvents rbans3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pbanna As System.Windows.Forms.PictureBox
    Friend WithEvents pbjean As System.Windows.Forms.PictureBox
End Class
