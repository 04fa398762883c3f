<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppleTreeLevel3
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
        Me.btntry = New System.Windows.Forms.Button
        Me.gbtrees = New System.Windows.Forms.GroupBox
        Me.rbapple3 = New System.Windows.Forms.RadioButton
        Me.rbapple2 = New System.Windows.Forms.RadioButton
        Me.rbapple1 = New System.Windows.Forms.RadioButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblfrac2 = New System.Windows.Forms.Label
        Me.lblbags = New System.Windows.Forms.Label
        Me.lblfrac1 = New System.Windows.Forms.Label
        Me.lblapples2 = New System.Windows.Forms.Label
        Me.btnanswer = New System.Windows.Forms.Button
        Me.lblapples1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnappletree = New System.Windows.Forms.Button
        Me.gbtrees.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(736, 352)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 31
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'gbtrees
        '
        Me.gbtrees.Controls.Add(Me.rbapple3)
        Me.gbtrees.Controls.Add(Me.rbapple2)
        Me.gbtrees.Controls.Add(Me.rbapple1)
        Me.gbtrees.Controls.Add(Me.PictureBox2)
        Me.gbtrees.Controls.Add(Me.PictureBox1)
        Me.gbtrees.Controls.Add(Me.PictureBox3)
        Me.gbtrees.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbtrees.Location = New System.Drawing.Point(109, 223)
        Me.gbtrees.Name = "gbtrees"
        Me.gbtrees.Size = New System.Drawing.Size(621, 284)
        Me.gbtrees.TabIndex = 30
        Me.gbtrees.TabStop = False
        Me.gbtrees.Text = "Apple Trees"
        '
        'rbapple3
        '
        Me.rbapple3.AutoSize = True
        Me.rbapple3.BackColor = System.Drawing.Color.Blue
        Me.rbapple3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbapple3.ForeColor = System.Drawing.Color.Red
        Me.rbapple3.Location = New System.Drawing.Point(484, 155)
        Me.rbapple3.Name = "rbapple3"
        Me.rbapple3.Size = New System.Drawing.Size(43, 29)
        Me.rbapple3.TabIndex = 17
        Me.rbapple3.TabStop = True
        Me.rbapple3.Text = "3"
        Me.rbapple3.UseVisualStyleBackColor = False
        '
        'rbapple2
        '
        Me.rbapple2.AutoSize = True
        Me.rbapple2.BackColor = System.Drawing.Color.Blue
        Me.rbapple2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbapple2.ForeColor = System.Drawing.Color.Red
        Me.rbapple2.Location = New System.Drawing.Point(270, 155)
        Me.rbapple2.Name = "rbapple2"
        Me.rbapple2.Size = New System.Drawing.Size(43, 29)
        Me.rbapple2.TabIndex = 16
        Me.rbapple2.TabStop = True
        Me.rbapple2.Text = "2"
        Me.rbapple2.UseVisualStyleBackColor = False
        '
        'rbapple1
        '
        Me.rbapple1.AutoSize = True
        Me.rbapple1.BackColor = System.Drawing.Color.Blue
        Me.rbapple1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbapple1.ForeColor = System.Drawing.Color.Red
        Me.rbapple1.Location = New System.Drawing.Point(47, 155)
        Me.rbapple1.Name = "rbapple1"
        Me.rbapple1.Size = New System.Drawing.Size(43, 29)
        Me.rbapple1.TabIndex = 15
        Me.rbapple1.TabStop = True
        Me.rbapple1.Text = "1"
        Me.rbapple1.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.Fractions.My.Resources.Resources.applebag2
        Me.PictureBox2.Location = New System.Drawing.Point(443, 79)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Fractions.My.Resources.Resources.applebag2
        Me.PictureBox1.Location = New System.Drawing.Point(231, 79)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.Fractions.My.Resources.Resources.applebag2
        Me.PictureBox3.Location = New System.Drawing.Point(6, 79)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'lblfrac2
        '
        Me.lblfrac2.AutoSize = True
        Me.lblfrac2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac2.Location = New System.Drawing.Point(546, 172)
        Me.lblfrac2.Name = "lblfrac2"
        Me.lblfrac2.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac2.TabIndex = 29
        Me.lblfrac2.Text = "4"
        '
        'lblbags
        '
        Me.lblbags.AutoSize = True
        Me.lblbags.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbags.Location = New System.Drawing.Point(611, 111)
        Me.lblbags.Name = "lblbags"
        Me.lblbags.Size = New System.Drawing.Size(25, 25)
        Me.lblbags.TabIndex = 28
        Me.lblbags.Text = "3"
        '
        'lblfrac1
        '
        Me.lblfrac1.AutoSize = True
        Me.lblfrac1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac1.Location = New System.Drawing.Point(546, 142)
        Me.lblfrac1.Name = "lblfrac1"
        Me.lblfrac1.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac1.TabIndex = 27
        Me.lblfrac1.Text = "1"
        '
        'lblapples2
        '
        Me.lblapples2.AutoSize = True
        Me.lblapples2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapples2.Location = New System.Drawing.Point(435, 111)
        Me.lblapples2.Name = "lblapples2"
        Me.lblapples2.Size = New System.Drawing.Size(51, 25)
        Me.lblapples2.TabIndex = 26
        Me.lblapples2.Text = "400"
        '
        'btnanswer
        '
        Me.btnanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer.Location = New System.Drawing.Point(736, 245)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer.TabIndex = 25
        Me.btnanswer.Text = "Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'lblapples1
        '
        Me.lblapples1.AutoSize = True
        Me.lblapples1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapples1.Location = New System.Drawing.Point(572, 76)
        Me.lblapples1.Name = "lblapples1"
        Me.lblapples1.Size = New System.Drawing.Size(51, 25)
        Me.lblapples1.TabIndex = 24
        Me.lblapples1.Text = "400"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(280, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(428, 25)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "He puts these        apples into __ bags."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(287, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(424, 25)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "The gardener begins with        apples."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(249, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(487, 25)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Find the bag that contains ___ of the apples."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(448, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Level 3"
        '
        'btnappletree
        '
        Me.btnappletree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnappletree.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnappletree.Location = New System.Drawing.Point(736, 459)
        Me.btnappletree.Name = "btnappletree"
        Me.btnappletree.Size = New System.Drawing.Size(122, 101)
        Me.btnappletree.TabIndex = 31
        Me.btnappletree.Text = "Back to The Apple Tree Game"
        Me.btnappletree.UseVisualStyleBackColor = False
        '
        'AppleTreeLevel3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.btnappletree)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gbtrees)
        Me.Controls.Add(Me.lblfrac2)
        Me.Controls.Add(Me.lblbags)
        Me.Controls.Add(Me.lblfrac1)
        Me.Controls.Add(Me.lblapples2)
        Me.Controls.Add(Me.btnanswer)
        Me.Controls.Add(Me.lblapples1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AppleTreeLevel3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppleTreeLevel3"
        Me.gbtrees.ResumeLayout(False)
        Me.gbtrees.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gbtrees As System.Windows.Forms.GroupBox
    Friend WithEvents rbapple3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbapple2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbapple1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblfrac2 As System.Windows.Forms.Label
    Friend WithEvents lblbags As System.Windows.Forms.Label
    Friend WithEvents lblfrac1 As System.Windows.Forms.Label
    Friend WithEvents lblapples2 As System.Windows.Forms.Label
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents lblapples1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnappletree As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
