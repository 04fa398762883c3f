<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardLevel3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizardLevel3))
        Me.btnreset = New System.Windows.Forms.Button
        Me.btnsmallest = New System.Windows.Forms.Button
        Me.btnsmall = New System.Windows.Forms.Button
        Me.btnmedium = New System.Windows.Forms.Button
        Me.btnlarge = New System.Windows.Forms.Button
        Me.btnlargest = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnwizard = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btntry = New System.Windows.Forms.Button
        Me.gblocks = New System.Windows.Forms.GroupBox
        Me.rbcup4 = New System.Windows.Forms.RadioButton
        Me.rbcup5 = New System.Windows.Forms.RadioButton
        Me.rbcup3 = New System.Windows.Forms.RadioButton
        Me.rbcup2 = New System.Windows.Forms.RadioButton
        Me.rbcup1 = New System.Windows.Forms.RadioButton
        Me.btnanswer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.gblocks.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnreset
        '
        Me.btnreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnreset.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreset.Location = New System.Drawing.Point(140, 465)
        Me.btnreset.Name = "btnreset"
        Me.btnreset.Size = New System.Drawing.Size(600, 59)
        Me.btnreset.TabIndex = 87
        Me.btnreset.Text = "Opps, I made a mistake... click here to reset this question."
        Me.btnreset.UseVisualStyleBackColor = False
        '
        'btnsmallest
        '
        Me.btnsmallest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsmallest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsmallest.Location = New System.Drawing.Point(640, 359)
        Me.btnsmallest.Name = "btnsmallest"
        Me.btnsmallest.Size = New System.Drawing.Size(100, 100)
        Me.btnsmallest.TabIndex = 86
        Me.btnsmallest.Text = "Smallest"
        Me.btnsmallest.UseVisualStyleBackColor = False
        '
        'btnsmall
        '
        Me.btnsmall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsmall.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsmall.Location = New System.Drawing.Point(511, 359)
        Me.btnsmall.Name = "btnsmall"
        Me.btnsmall.Size = New System.Drawing.Size(100, 100)
        Me.btnsmall.TabIndex = 85
        Me.btnsmall.Text = "Small"
        Me.btnsmall.UseVisualStyleBackColor = False
        '
        'btnmedium
        '
        Me.btnmedium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmedium.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedium.Location = New System.Drawing.Point(384, 359)
        Me.btnmedium.Name = "btnmedium"
        Me.btnmedium.Size = New System.Drawing.Size(100, 100)
        Me.btnmedium.TabIndex = 84
        Me.btnmedium.Text = "Medium"
        Me.btnmedium.UseVisualStyleBackColor = False
        '
        'btnlarge
        '
        Me.btnlarge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlarge.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlarge.Location = New System.Drawing.Point(264, 359)
        Me.btnlarge.Name = "btnlarge"
        Me.btnlarge.Size = New System.Drawing.Size(100, 100)
        Me.btnlarge.TabIndex = 83
        Me.btnlarge.Text = "Large"
        Me.btnlarge.UseVisualStyleBackColor = False
        '
        'btnlargest
        '
        Me.btnlargest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlargest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlargest.Location = New System.Drawing.Point(140, 359)
        Me.btnlargest.Name = "btnlargest"
        Me.btnlargest.Size = New System.Drawing.Size(100, 100)
        Me.btnlargest.TabIndex = 82
        Me.btnlargest.Text = "Largest"
        Me.btnlargest.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Location = New System.Drawing.Point(135, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(535, 25)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Step #2: Now CLICK the correct place for the cup."
        '
        'btnwizard
        '
        Me.btnwizard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnwizard.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwizard.Location = New System.Drawing.Point(746, 530)
        Me.btnwizard.Name = "btnwizard"
        Me.btnwizard.Size = New System.Drawing.Size(122, 101)
        Me.btnwizard.TabIndex = 80
        Me.btnwizard.Text = "Back to The Wizard Game"
        Me.btnwizard.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(236, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(396, 25)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "- - - - - - - - - - - - - - - - - - - - - - -"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(140, 319)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 25)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Largest"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(638, 319)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 25)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "Smallest"
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(746, 423)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 79
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'gblocks
        '
        Me.gblocks.Controls.Add(Me.rbcup4)
        Me.gblocks.Controls.Add(Me.rbcup5)
        Me.gblocks.Controls.Add(Me.rbcup3)
        Me.gblocks.Controls.Add(Me.rbcup2)
        Me.gblocks.Controls.Add(Me.rbcup1)
        Me.gblocks.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblocks.Location = New System.Drawing.Point(124, 190)
        Me.gblocks.Name = "gblocks"
        Me.gblocks.Size = New System.Drawing.Size(616, 95)
        Me.gblocks.TabIndex = 78
        Me.gblocks.TabStop = False
        Me.gblocks.Text = "Step #1: Choose a cup"
        '
        'rbcup4
        '
        Me.rbcup4.AutoSize = True
        Me.rbcup4.Location = New System.Drawing.Point(387, 42)
        Me.rbcup4.Name = "rbcup4"
        Me.rbcup4.Size = New System.Drawing.Size(80, 29)
        Me.rbcup4.TabIndex = 48
        Me.rbcup4.TabStop = True
        Me.rbcup4.Text = "cup4"
        Me.rbcup4.UseVisualStyleBackColor = True
        '
        'rbcup5
        '
        Me.rbcup5.AutoSize = True
        Me.rbcup5.Location = New System.Drawing.Point(516, 42)
        Me.rbcup5.Name = "rbcup5"
        Me.rbcup5.Size = New System.Drawing.Size(80, 29)
        Me.rbcup5.TabIndex = 47
        Me.rbcup5.TabStop = True
        Me.rbcup5.Text = "cup5"
        Me.rbcup5.UseVisualStyleBackColor = True
        '
        'rbcup3
        '
        Me.rbcup3.AutoSize = True
        Me.rbcup3.Location = New System.Drawing.Point(260, 42)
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
        Me.rbcup2.Location = New System.Drawing.Point(140, 42)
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
        Me.rbcup1.Location = New System.Drawing.Point(16, 42)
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
        Me.btnanswer.Location = New System.Drawing.Point(746, 319)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer.TabIndex = 75
        Me.btnanswer.Text = "Step #3: Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(487, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Level 3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(947, 125)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.bridgecupsdirty
        Me.PictureBox3.Location = New System.Drawing.Point(770, 177)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(201, 136)
        Me.PictureBox3.TabIndex = 90
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.dirtycup2
        Me.PictureBox2.Location = New System.Drawing.Point(2, 359)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(132, 159)
        Me.PictureBox2.TabIndex = 89
        Me.PictureBox2.TabStop = False
        '
        'WizardLevel3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnreset)
        Me.Controls.Add(Me.btnsmallest)
        Me.Controls.Add(Me.btnsmall)
        Me.Controls.Add(Me.btnmedium)
        Me.Controls.Add(Me.btnlarge)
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
        Me.Name = "WizardLevel3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WizardLevel3"
        Me.gblocks.ResumeLayout(False)
        Me.gblocks.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnreset As System.Windows.Forms.Button
    Friend WithEvents btnsmallest As System.Windows.Forms.Button
    Friend WithEvents btnsmall As System.Windows.Forms.Button
    Friend WithEvents btnmedium As System.Windows.Forms.Button
    Friend WithEvents btnlarge As System.Windows.Forms.Button
    Friend WithEvents btnlargest As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnwizard As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gblocks As System.Windows.Forms.GroupBox
    Friend WithEvents rbcup4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
