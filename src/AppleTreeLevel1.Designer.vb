<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppleTreeLevel1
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.btnanswer2 = New System.Windows.Forms.Button
        Me.lblfrac2 = New System.Windows.Forms.Label
        Me.lblapples2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnappletree = New System.Windows.Forms.Button
        Me.gbtrees.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(694, 375)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 29
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'gbtrees
        '
        Me.gbtrees.Controls.Add(Me.rbapple3)
        Me.gbtrees.Controls.Add(Me.rbapple2)
        Me.gbtrees.Controls.Add(Me.rbapple1)
        Me.gbtrees.Controls.Add(Me.PictureBox1)
        Me.gbtrees.Controls.Add(Me.PictureBox2)
        Me.gbtrees.Controls.Add(Me.PictureBox3)
        Me.gbtrees.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbtrees.Location = New System.Drawing.Point(173, 247)
        Me.gbtrees.Name = "gbtrees"
        Me.gbtrees.Size = New System.Drawing.Size(515, 239)
        Me.gbtrees.TabIndex = 28
        Me.gbtrees.TabStop = False
        Me.gbtrees.Text = "Apple Trees"
        '
        'rbapple3
        '
        Me.rbapple3.AutoSize = True
        Me.rbapple3.BackColor = System.Drawing.Color.Blue
        Me.rbapple3.ForeColor = System.Drawing.Color.Red
        Me.rbapple3.Location = New System.Drawing.Point(390, 141)
        Me.rbapple3.Name = "rbapple3"
        Me.rbapple3.Size = New System.Drawing.Size(43, 29)
        Me.rbapple3.TabIndex = 2
        Me.rbapple3.TabStop = True
        Me.rbapple3.Text = "3"
        Me.rbapple3.UseVisualStyleBackColor = False
        '
        'rbapple2
        '
        Me.rbapple2.AutoSize = True
        Me.rbapple2.BackColor = System.Drawing.Color.Blue
        Me.rbapple2.ForeColor = System.Drawing.Color.Red
        Me.rbapple2.Location = New System.Drawing.Point(227, 142)
        Me.rbapple2.Name = "rbapple2"
        Me.rbapple2.Size = New System.Drawing.Size(43, 29)
        Me.rbapple2.TabIndex = 1
        Me.rbapple2.TabStop = True
        Me.rbapple2.Text = "2"
        Me.rbapple2.UseVisualStyleBackColor = False
        '
        'rbapple1
        '
        Me.rbapple1.AutoSize = True
        Me.rbapple1.BackColor = System.Drawing.Color.Blue
        Me.rbapple1.ForeColor = System.Drawing.Color.Red
        Me.rbapple1.Location = New System.Drawing.Point(59, 142)
        Me.rbapple1.Name = "rbapple1"
        Me.rbapple1.Size = New System.Drawing.Size(43, 29)
        Me.rbapple1.TabIndex = 0
        Me.rbapple1.TabStop = True
        Me.rbapple1.Text = "1"
        Me.rbapple1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.applebag2
        Me.PictureBox1.Location = New System.Drawing.Point(16, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.applebag2
        Me.PictureBox2.Location = New System.Drawing.Point(183, 59)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.applebag2
        Me.PictureBox3.Location = New System.Drawing.Point(349, 59)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(146, 151)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'btnanswer2
        '
        Me.btnanswer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer2.Location = New System.Drawing.Point(694, 271)
        Me.btnanswer2.Name = "btnanswer2"
        Me.btnanswer2.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer2.TabIndex = 27
        Me.btnanswer2.Text = "Check Answer"
        Me.btnanswer2.UseVisualStyleBackColor = False
        '
        'lblfrac2
        '
        Me.lblfrac2.AutoSize = True
        Me.lblfrac2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrac2.Location = New System.Drawing.Point(553, 168)
        Me.lblfrac2.Name = "lblfrac2"
        Me.lblfrac2.Size = New System.Drawing.Size(25, 25)
        Me.lblfrac2.TabIndex = 26
        Me.lblfrac2.Text = "3"
        '
        'lblapples2
        '
        Me.lblapples2.AutoSize = True
        Me.lblapples2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapples2.Location = New System.Drawing.Point(502, 114)
        Me.lblapples2.Name = "lblapples2"
        Me.lblapples2.Size = New System.Drawing.Size(51, 25)
        Me.lblapples2.TabIndex = 25
        Me.lblapples2.Text = "200"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(498, 25)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Find the bag that will equal  1  of the apples."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(538, 25)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "The gardener distributes        apples into 3 bags."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(436, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Level 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(543, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 25)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "___"
        '
        'btnappletree
        '
        Me.btnappletree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnappletree.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnappletree.Location = New System.Drawing.Point(694, 482)
        Me.btnappletree.Name = "btnappletree"
        Me.btnappletree.Size = New System.Drawing.Size(122, 101)
        Me.btnappletree.TabIndex = 30
        Me.btnappletree.Text = "Back to The Apple Tree Game"
        Me.btnappletree.UseVisualStyleBackColor = False
        '
        'AppleTreeLevel1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.btnappletree)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gbtrees)
        Me.Controls.Add(Me.btnanswer2)
        Me.Controls.Add(Me.lblfrac2)
        Me.Controls.Add(Me.lblapples2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Name = "AppleTreeLevel1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppleTreeLevel1"
        Me.gbtrees.ResumeLayout(False)
        Me.gbtrees.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gbtrees As System.Windows.Forms.GroupBox
    Friend WithEvents rbapple3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbapple2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbapple1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnanswer2 As System.Windows.Forms.Button
    Friend WithEvents lblfrac2 As System.Windows.Forms.Label
    Friend WithEvents lblapples2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnappletree As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
