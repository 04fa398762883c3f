<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardLevel2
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
        Me.btnreset = New System.Windows.Forms.Button
        Me.btnsmallest = New System.Windows.Forms.Button
        Me.btnmedium = New System.Windows.Forms.Button
        Me.btnlargest = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnwizard = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btntry = New System.Windows.Forms.Button
        Me.gblocks = New System.Windows.Forms.GroupBox
        Me.rbcup3 = New System.Windows.Forms.RadioButton
        Me.rbcup2 = New System.Windows.Forms.RadioButton
        Me.rbcup1 = New System.Windows.Forms.RadioButton
        Me.btnanswer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.gblocks.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnreset
        '
        Me.btnreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnreset.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreset.Location = New System.Drawing.Point(145, 460)
        Me.btnreset.Name = "btnreset"
        Me.btnreset.Size = New System.Drawing.Size(595, 59)
        Me.btnreset.TabIndex = 71
        Me.btnreset.Text = "Opps, I made a mistake... click here to reset this question."
        Me.btnreset.UseVisualStyleBackColor = False
        '
        'btnsmallest
        '
        Me.btnsmallest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsmallest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsmallest.Location = New System.Drawing.Point(556, 354)
        Me.btnsmallest.Name = "btnsmallest"
        Me.btnsmallest.Size = New System.Drawing.Size(184, 100)
        Me.btnsmallest.TabIndex = 70
        Me.btnsmallest.Text = "Smallest"
        Me.btnsmallest.UseVisualStyleBackColor = False
        '
        'btnmedium
        '
        Me.btnmedium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmedium.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedium.Location = New System.Drawing.Point(354, 354)
        Me.btnmedium.Name = "btnmedium"
        Me.btnmedium.Size = New System.Drawing.Size(184, 100)
        Me.btnmedium.TabIndex = 68
        Me.btnmedium.Text = "Medium"
        Me.btnmedium.UseVisualStyleBackColor = False
        '
        'btnlargest
        '
        Me.btnlargest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlargest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlargest.Location = New System.Drawing.Point(145, 354)
        Me.btnlargest.Name = "btnlargest"
        Me.btnlargest.Size = New System.Drawing.Size(184, 100)
        Me.btnlargest.TabIndex = 66
        Me.btnlargest.Text = "Largest"
        Me.btnlargest.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Location = New System.Drawing.Point(135, 289)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(535, 25)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "Step #2: Now CLICK the correct place for the cup."
        '
        'btnwizard
        '
        Me.btnwizard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnwizard.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwizard.Location = New System.Drawing.Point(746, 525)
        Me.btnwizard.Name = "btnwizard"
        Me.btnwizard.Size = New System.Drawing.Size(122, 101)
        Me.btnwizard.TabIndex = 64
        Me.btnwizard.Text = "Back to The Wizard Game"
        Me.btnwizard.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(236, 314)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(396, 25)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "- - - - - - - - - - - - - - - - - - - - - - -"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(140, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 25)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Largest"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(638, 314)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 25)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Smallest"
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(746, 418)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 63
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'gblocks
        '
        Me.gblocks.Controls.Add(Me.rbcup3)
        Me.gblocks.Controls.Add(Me.rbcup2)
        Me.gblocks.Controls.Add(Me.rbcup1)
        Me.gblocks.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblocks.Location = New System.Drawing.Point(124, 190)
        Me.gblocks.Name = "gblocks"
        Me.gblocks.Size = New System.Drawing.Size(616, 96)
        Me.gblocks.TabIndex = 62
        Me.gblocks.TabStop = False
        Me.gblocks.Text = "Step #1: Choose a cup"
        '
        'rbcup3
        '
        Me.rbcup3.AutoSize = True
        Me.rbcup3.Location = New System.Drawing.Point(477, 42)
        Me.rbcup3.Name = "rbcup3"
        Me.rbcup3.Size = New System.Drawing.Size(80, 29)
        Me.rbcup3.TabIndex = 2
        Me.rbcup3.TabStop = True
        Me.rbcup3.Text = "cup3"
        Me.rbcup3.UseVisualStyleBackColor = True
        '
        'rbcup2
        '
        Me.rbcup2.AutoSize = True
        Me.rbcup2.Location = New System.Drawing.Point(273, 42)
        Me.rbcup2.Name = "rbcup2"
        Me.rbcup2.Size = New System.Drawing.Size(80, 29)
        Me.rbcup2.TabIndex = 1
        Me.rbcup2.TabStop = True
        Me.rbcup2.Text = "cup2"
        Me.rbcup2.UseVisualStyleBackColor = True
        '
        'rbcup1
        '
        Me.rbcup1.AutoSize = True
        Me.rbcup1.Location = New System.Drawing.Point(66, 42)
        Me.rbcup1.Name = "rbcup1"
        Me.rbcup1.Size = New System.Drawing.Size(80, 29)
        Me.rbcup1.TabIndex = 0
        Me.rbcup1.TabStop = True
        Me.rbcup1.Text = "cup1"
        Me.rbcup1.UseVisualStyleBackColor = True
        '
        'btnanswer
        '
        Me.btnanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnanswer.Location = New System.Drawing.Point(746, 311)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer.TabIndex = 59
        Me.btnanswer.Text = "Step #3: Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(450, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Level 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(259, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(479, 125)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "On the edge of the bridge, there are 3 cups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "filled with different amounts of r" & _
            "iver water." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To cross the bridge you must order the cups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fr" & _
            "om GREATEST to SMALLEST quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to create the melody." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.Fractions.My.Resources.Resources.cup2
        Me.PictureBox2.Location = New System.Drawing.Point(48, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(133, 132)
        Me.PictureBox2.TabIndex = 73
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Fractions.My.Resources.Resources.cup1
        Me.PictureBox1.Location = New System.Drawing.Point(819, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(131, 132)
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'WizardLevel2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnreset)
        Me.Controls.Add(Me.btnsmallest)
        Me.Controls.Add(Me.btnmedium)
        Me.Controls.Add(Me.btnlargest)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnwizard)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gblocks)
        Me.Controls.Add(Me.btnanswer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "WizardLevel2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WizardLevel2"
        Me.gblocks.ResumeLayout(False)
        Me.gblocks.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnreset As System.Windows.Forms.Button
    Friend WithEvents btnsmallest As System.Windows.Forms.Button
    Friend WithEvents btnmedium As System.Windows.Forms.Button
    Friend WithEvents btnlargest As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnwizard As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gblocks As System.Windows.Forms.GroupBox
    Friend WithEvents rbcup3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
