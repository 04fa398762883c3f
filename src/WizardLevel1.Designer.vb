<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardLevel1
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
        Me.btnwizard = New System.Windows.Forms.Button()
        Me.btntry = New System.Windows.Forms.Button()
        Me.btnanswer = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbcup1 = New System.Windows.Forms.RadioButton()
        Me.rbcup2 = New System.Windows.Forms.RadioButton()
        Me.rbcup3 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gblocks = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnlargest = New System.Windows.Forms.Button()
        Me.btnmedium = New System.Windows.Forms.Button()
        Me.btnsmallest = New System.Windows.Forms.Button()
        Me.btnreset = New System.Windows.Forms.Button()
        Me.c710 = New System.Windows.Forms.PictureBox()
        Me.c58 = New System.Windows.Forms.PictureBox()
        Me.c310 = New System.Windows.Forms.PictureBox()
        Me.c38 = New System.Windows.Forms.PictureBox()
        Me.c35 = New System.Windows.Forms.PictureBox()
        Me.c25 = New System.Windows.Forms.PictureBox()
        Me.c110 = New System.Windows.Forms.PictureBox()
        Me.c18 = New System.Windows.Forms.PictureBox()
        Me.c16 = New System.Windows.Forms.PictureBox()
        Me.c15 = New System.Windows.Forms.PictureBox()
        Me.c14 = New System.Windows.Forms.PictureBox()
        Me.c13 = New System.Windows.Forms.PictureBox()
        Me.c12 = New System.Windows.Forms.PictureBox()
        Me.b710 = New System.Windows.Forms.PictureBox()
        Me.b58 = New System.Windows.Forms.PictureBox()
        Me.b310 = New System.Windows.Forms.PictureBox()
        Me.b38 = New System.Windows.Forms.PictureBox()
        Me.b35 = New System.Windows.Forms.PictureBox()
        Me.b25 = New System.Windows.Forms.PictureBox()
        Me.b110 = New System.Windows.Forms.PictureBox()
        Me.b18 = New System.Windows.Forms.PictureBox()
        Me.b16 = New System.Windows.Forms.PictureBox()
        Me.b15 = New System.Windows.Forms.PictureBox()
        Me.b14 = New System.Windows.Forms.PictureBox()
        Me.b13 = New System.Windows.Forms.PictureBox()
        Me.b12 = New System.Windows.Forms.PictureBox()
        Me.a710 = New System.Windows.Forms.PictureBox()
        Me.a58 = New System.Windows.Forms.PictureBox()
        Me.a310 = New System.Windows.Forms.PictureBox()
        Me.a38 = New System.Windows.Forms.PictureBox()
        Me.a35 = New System.Windows.Forms.PictureBox()
        Me.a25 = New System.Windows.Forms.PictureBox()
        Me.a110 = New System.Windows.Forms.PictureBox()
        Me.a18 = New System.Windows.Forms.PictureBox()
        Me.a16 = New System.Windows.Forms.PictureBox()
        Me.a15 = New System.Windows.Forms.PictureBox()
        Me.a14 = New System.Windows.Forms.PictureBox()
        Me.a13 = New System.Windows.Forms.PictureBox()
        Me.a12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gblocks.SuspendLayout()
        CType(Me.c710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnwizard
        '
        Me.btnwizard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnwizard.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwizard.Location = New System.Drawing.Point(682, 563)
        Me.btnwizard.Name = "btnwizard"
        Me.btnwizard.Size = New System.Drawing.Size(122, 101)
        Me.btnwizard.TabIndex = 48
        Me.btnwizard.Text = "Back to The Wizard Game"
        Me.btnwizard.UseVisualStyleBackColor = False
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(682, 446)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 111)
        Me.btntry.TabIndex = 47
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'btnanswer
        '
        Me.btnanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnanswer.Location = New System.Drawing.Point(682, 328)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 112)
        Me.btnanswer.TabIndex = 45
        Me.btnanswer.Text = "Step #3: Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(430, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Level 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(225, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(479, 125)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "On the edge of the bridge, there are 3 cups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "filled with different amounts of river water." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To cross the" & _
            " bridge you must order the cups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from GREATEST to SMALLEST quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to create the melody." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbcup1
        '
        Me.rbcup1.AutoSize = True
        Me.rbcup1.Location = New System.Drawing.Point(29, 32)
        Me.rbcup1.Name = "rbcup1"
        Me.rbcup1.Size = New System.Drawing.Size(80, 29)
        Me.rbcup1.TabIndex = 0
        Me.rbcup1.TabStop = True
        Me.rbcup1.Text = "cup1"
        Me.rbcup1.UseVisualStyleBackColor = True
        '
        'rbcup2
        '
        Me.rbcup2.AutoSize = True
        Me.rbcup2.Location = New System.Drawing.Point(218, 32)
        Me.rbcup2.Name = "rbcup2"
        Me.rbcup2.Size = New System.Drawing.Size(80, 29)
        Me.rbcup2.TabIndex = 1
        Me.rbcup2.TabStop = True
        Me.rbcup2.Text = "cup2"
        Me.rbcup2.UseVisualStyleBackColor = True
        '
        'rbcup3
        '
        Me.rbcup3.AutoSize = True
        Me.rbcup3.Location = New System.Drawing.Point(397, 32)
        Me.rbcup3.Name = "rbcup3"
        Me.rbcup3.Size = New System.Drawing.Size(80, 29)
        Me.rbcup3.TabIndex = 2
        Me.rbcup3.TabStop = True
        Me.rbcup3.Text = "cup3"
        Me.rbcup3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(573, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 25)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Smallest"
        '
        'gblocks
        '
        Me.gblocks.Controls.Add(Me.rbcup3)
        Me.gblocks.Controls.Add(Me.rbcup2)
        Me.gblocks.Controls.Add(Me.rbcup1)
        Me.gblocks.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblocks.Location = New System.Drawing.Point(161, 178)
        Me.gblocks.Name = "gblocks"
        Me.gblocks.Size = New System.Drawing.Size(543, 82)
        Me.gblocks.TabIndex = 46
        Me.gblocks.TabStop = False
        Me.gblocks.Text = "Step # 1: Choose a cup"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(161, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 25)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Largest"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(244, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(396, 25)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "- - - - - - - - - - - - - - - - - - - - - - -"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Location = New System.Drawing.Point(156, 263)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(535, 25)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Step #2: Now CLICK the correct place for the cup."
        '
        'btnlargest
        '
        Me.btnlargest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnlargest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlargest.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnlargest.Location = New System.Drawing.Point(161, 318)
        Me.btnlargest.Name = "btnlargest"
        Me.btnlargest.Size = New System.Drawing.Size(153, 109)
        Me.btnlargest.TabIndex = 50
        Me.btnlargest.Text = "Largest"
        Me.btnlargest.UseVisualStyleBackColor = False
        '
        'btnmedium
        '
        Me.btnmedium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmedium.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedium.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnmedium.Location = New System.Drawing.Point(345, 318)
        Me.btnmedium.Name = "btnmedium"
        Me.btnmedium.Size = New System.Drawing.Size(154, 109)
        Me.btnmedium.TabIndex = 52
        Me.btnmedium.Text = "Medium"
        Me.btnmedium.UseVisualStyleBackColor = False
        '
        'btnsmallest
        '
        Me.btnsmallest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsmallest.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsmallest.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnsmallest.Location = New System.Drawing.Point(521, 318)
        Me.btnsmallest.Name = "btnsmallest"
        Me.btnsmallest.Size = New System.Drawing.Size(154, 109)
        Me.btnsmallest.TabIndex = 54
        Me.btnsmallest.Text = "Smallest"
        Me.btnsmallest.UseVisualStyleBackColor = False
        '
        'btnreset
        '
        Me.btnreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnreset.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreset.Location = New System.Drawing.Point(161, 585)
        Me.btnreset.Name = "btnreset"
        Me.btnreset.Size = New System.Drawing.Size(514, 69)
        Me.btnreset.TabIndex = 55
        Me.btnreset.Text = "Opps, I made a mistake... click here to reset this question."
        Me.btnreset.UseVisualStyleBackColor = False
        '
        'c710
        '
        Me.c710.BackgroundImage = My.Resources.Resources._7_103
        Me.c710.Location = New System.Drawing.Point(521, 433)
        Me.c710.Name = "c710"
        Me.c710.Size = New System.Drawing.Size(153, 146)
        Me.c710.TabIndex = 96
        Me.c710.TabStop = False
        '
        'c58
        '
        Me.c58.BackgroundImage = My.Resources.Resources._5_84
        Me.c58.Location = New System.Drawing.Point(523, 433)
        Me.c58.Name = "c58"
        Me.c58.Size = New System.Drawing.Size(153, 146)
        Me.c58.TabIndex = 95
        Me.c58.TabStop = False
        '
        'c310
        '
        Me.c310.BackgroundImage = My.Resources.Resources._3_10a2
        Me.c310.Location = New System.Drawing.Point(522, 433)
        Me.c310.Name = "c310"
        Me.c310.Size = New System.Drawing.Size(153, 146)
        Me.c310.TabIndex = 94
        Me.c310.TabStop = False
        '
        'c38
        '
        Me.c38.BackgroundImage = My.Resources.Resources._3_84
        Me.c38.Location = New System.Drawing.Point(522, 433)
        Me.c38.Name = "c38"
        Me.c38.Size = New System.Drawing.Size(153, 146)
        Me.c38.TabIndex = 93
        Me.c38.TabStop = False
        '
        'c35
        '
        Me.c35.BackgroundImage = My.Resources.Resources._3_54
        Me.c35.Location = New System.Drawing.Point(522, 433)
        Me.c35.Name = "c35"
        Me.c35.Size = New System.Drawing.Size(153, 146)
        Me.c35.TabIndex = 92
        Me.c35.TabStop = False
        '
        'c25
        '
        Me.c25.BackgroundImage = My.Resources.Resources._2_54
        Me.c25.Location = New System.Drawing.Point(522, 433)
        Me.c25.Name = "c25"
        Me.c25.Size = New System.Drawing.Size(153, 146)
        Me.c25.TabIndex = 91
        Me.c25.TabStop = False
        '
        'c110
        '
        Me.c110.BackgroundImage = My.Resources.Resources._1_104
        Me.c110.Location = New System.Drawing.Point(521, 433)
        Me.c110.Name = "c110"
        Me.c110.Size = New System.Drawing.Size(153, 146)
        Me.c110.TabIndex = 90
        Me.c110.TabStop = False
        '
        'c18
        '
        Me.c18.BackgroundImage = My.Resources.Resources._1_84
        Me.c18.Location = New System.Drawing.Point(523, 433)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(153, 146)
        Me.c18.TabIndex = 89
        Me.c18.TabStop = False
        '
        'c16
        '
        Me.c16.BackgroundImage = My.Resources.Resources._1_64
        Me.c16.Location = New System.Drawing.Point(521, 433)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(153, 146)
        Me.c16.TabIndex = 88
        Me.c16.TabStop = False
        '
        'c15
        '
        Me.c15.BackgroundImage = My.Resources.Resources._1_54
        Me.c15.Location = New System.Drawing.Point(522, 433)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(153, 146)
        Me.c15.TabIndex = 87
        Me.c15.TabStop = False
        '
        'c14
        '
        Me.c14.BackgroundImage = My.Resources.Resources._1_44
        Me.c14.Location = New System.Drawing.Point(521, 433)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(153, 146)
        Me.c14.TabIndex = 86
        Me.c14.TabStop = False
        '
        'c13
        '
        Me.c13.BackgroundImage = My.Resources.Resources._1_34
        Me.c13.Location = New System.Drawing.Point(521, 433)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(153, 146)
        Me.c13.TabIndex = 85
        Me.c13.TabStop = False
        '
        'c12
        '
        Me.c12.BackgroundImage = My.Resources.Resources._1_26
        Me.c12.Location = New System.Drawing.Point(521, 433)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(153, 146)
        Me.c12.TabIndex = 84
        Me.c12.TabStop = False
        '
        'b710
        '
        Me.b710.BackgroundImage = My.Resources.Resources._7_102
        Me.b710.Location = New System.Drawing.Point(347, 433)
        Me.b710.Name = "b710"
        Me.b710.Size = New System.Drawing.Size(152, 146)
        Me.b710.TabIndex = 83
        Me.b710.TabStop = False
        '
        'b58
        '
        Me.b58.BackgroundImage = My.Resources.Resources._5_83
        Me.b58.Location = New System.Drawing.Point(347, 433)
        Me.b58.Name = "b58"
        Me.b58.Size = New System.Drawing.Size(152, 146)
        Me.b58.TabIndex = 82
        Me.b58.TabStop = False
        '
        'b310
        '
        Me.b310.BackgroundImage = My.Resources.Resources._3_10a1
        Me.b310.Location = New System.Drawing.Point(347, 433)
        Me.b310.Name = "b310"
        Me.b310.Size = New System.Drawing.Size(152, 146)
        Me.b310.TabIndex = 81
        Me.b310.TabStop = False
        '
        'b38
        '
        Me.b38.BackgroundImage = My.Resources.Resources._3_83
        Me.b38.Location = New System.Drawing.Point(346, 433)
        Me.b38.Name = "b38"
        Me.b38.Size = New System.Drawing.Size(153, 146)
        Me.b38.TabIndex = 80
        Me.b38.TabStop = False
        '
        'b35
        '
        Me.b35.BackgroundImage = My.Resources.Resources._3_53
        Me.b35.Location = New System.Drawing.Point(345, 433)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(153, 146)
        Me.b35.TabIndex = 79
        Me.b35.TabStop = False
        '
        'b25
        '
        Me.b25.BackgroundImage = My.Resources.Resources._2_53
        Me.b25.Location = New System.Drawing.Point(345, 433)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(153, 146)
        Me.b25.TabIndex = 78
        Me.b25.TabStop = False
        '
        'b110
        '
        Me.b110.BackgroundImage = My.Resources.Resources._1_103
        Me.b110.Location = New System.Drawing.Point(345, 433)
        Me.b110.Name = "b110"
        Me.b110.Size = New System.Drawing.Size(153, 146)
        Me.b110.TabIndex = 77
        Me.b110.TabStop = False
        '
        'b18
        '
        Me.b18.BackgroundImage = My.Resources.Resources._1_83
        Me.b18.Location = New System.Drawing.Point(345, 433)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(153, 146)
        Me.b18.TabIndex = 76
        Me.b18.TabStop = False
        '
        'b16
        '
        Me.b16.BackgroundImage = My.Resources.Resources._1_63
        Me.b16.Location = New System.Drawing.Point(345, 433)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(153, 146)
        Me.b16.TabIndex = 75
        Me.b16.TabStop = False
        '
        'b15
        '
        Me.b15.BackgroundImage = My.Resources.Resources._1_53
        Me.b15.Location = New System.Drawing.Point(345, 433)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(153, 146)
        Me.b15.TabIndex = 74
        Me.b15.TabStop = False
        '
        'b14
        '
        Me.b14.BackgroundImage = My.Resources.Resources._1_43
        Me.b14.Location = New System.Drawing.Point(345, 433)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(153, 146)
        Me.b14.TabIndex = 73
        Me.b14.TabStop = False
        '
        'b13
        '
        Me.b13.BackgroundImage = My.Resources.Resources._1_33
        Me.b13.Location = New System.Drawing.Point(345, 433)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(153, 146)
        Me.b13.TabIndex = 72
        Me.b13.TabStop = False
        '
        'b12
        '
        Me.b12.BackgroundImage = My.Resources.Resources._1_25
        Me.b12.Location = New System.Drawing.Point(346, 433)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(153, 146)
        Me.b12.TabIndex = 71
        Me.b12.TabStop = False
        '
        'a710
        '
        Me.a710.BackgroundImage = My.Resources.Resources._7_101
        Me.a710.Location = New System.Drawing.Point(161, 433)
        Me.a710.Name = "a710"
        Me.a710.Size = New System.Drawing.Size(153, 146)
        Me.a710.TabIndex = 70
        Me.a710.TabStop = False
        '
        'a58
        '
        Me.a58.BackgroundImage = My.Resources.Resources._5_82
        Me.a58.Location = New System.Drawing.Point(161, 433)
        Me.a58.Name = "a58"
        Me.a58.Size = New System.Drawing.Size(153, 146)
        Me.a58.TabIndex = 69
        Me.a58.TabStop = False
        '
        'a310
        '
        Me.a310.BackgroundImage = My.Resources.Resources._3_10a
        Me.a310.Location = New System.Drawing.Point(161, 433)
        Me.a310.Name = "a310"
        Me.a310.Size = New System.Drawing.Size(153, 146)
        Me.a310.TabIndex = 68
        Me.a310.TabStop = False
        '
        'a38
        '
        Me.a38.BackgroundImage = My.Resources.Resources._3_82
        Me.a38.Location = New System.Drawing.Point(161, 433)
        Me.a38.Name = "a38"
        Me.a38.Size = New System.Drawing.Size(153, 146)
        Me.a38.TabIndex = 67
        Me.a38.TabStop = False
        '
        'a35
        '
        Me.a35.BackgroundImage = My.Resources.Resources._3_52
        Me.a35.Location = New System.Drawing.Point(161, 433)
        Me.a35.Name = "a35"
        Me.a35.Size = New System.Drawing.Size(153, 146)
        Me.a35.TabIndex = 66
        Me.a35.TabStop = False
        '
        'a25
        '
        Me.a25.BackgroundImage = My.Resources.Resources._2_52
        Me.a25.Location = New System.Drawing.Point(161, 433)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(153, 146)
        Me.a25.TabIndex = 65
        Me.a25.TabStop = False
        '
        'a110
        '
        Me.a110.BackgroundImage = My.Resources.Resources._1_102
        Me.a110.Location = New System.Drawing.Point(161, 433)
        Me.a110.Name = "a110"
        Me.a110.Size = New System.Drawing.Size(153, 146)
        Me.a110.TabIndex = 64
        Me.a110.TabStop = False
        '
        'a18
        '
        Me.a18.BackgroundImage = My.Resources.Resources._1_82
        Me.a18.Location = New System.Drawing.Point(161, 433)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(153, 146)
        Me.a18.TabIndex = 63
        Me.a18.TabStop = False
        '
        'a16
        '
        Me.a16.BackgroundImage = My.Resources.Resources._1_62
        Me.a16.Location = New System.Drawing.Point(161, 433)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(153, 146)
        Me.a16.TabIndex = 62
        Me.a16.TabStop = False
        '
        'a15
        '
        Me.a15.BackgroundImage = My.Resources.Resources._1_52
        Me.a15.Location = New System.Drawing.Point(161, 433)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(153, 146)
        Me.a15.TabIndex = 61
        Me.a15.TabStop = False
        '
        'a14
        '
        Me.a14.BackgroundImage = My.Resources.Resources._1_42
        Me.a14.Location = New System.Drawing.Point(161, 433)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(153, 146)
        Me.a14.TabIndex = 60
        Me.a14.TabStop = False
        '
        'a13
        '
        Me.a13.BackgroundImage = My.Resources.Resources._1_32
        Me.a13.Location = New System.Drawing.Point(161, 433)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(153, 146)
        Me.a13.TabIndex = 59
        Me.a13.TabStop = False
        '
        'a12
        '
        Me.a12.BackgroundImage = My.Resources.Resources._1_24
        Me.a12.Location = New System.Drawing.Point(166, 433)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(148, 146)
        Me.a12.TabIndex = 58
        Me.a12.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bridgecups2
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(201, 136)
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'WizardLevel1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.c710)
        Me.Controls.Add(Me.c58)
        Me.Controls.Add(Me.c310)
        Me.Controls.Add(Me.c38)
        Me.Controls.Add(Me.c35)
        Me.Controls.Add(Me.c25)
        Me.Controls.Add(Me.c110)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.b710)
        Me.Controls.Add(Me.b58)
        Me.Controls.Add(Me.b310)
        Me.Controls.Add(Me.b38)
        Me.Controls.Add(Me.b35)
        Me.Controls.Add(Me.b25)
        Me.Controls.Add(Me.b110)
        Me.Controls.Add(Me.b18)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.a710)
        Me.Controls.Add(Me.a58)
        Me.Controls.Add(Me.a310)
        Me.Controls.Add(Me.a38)
        Me.Controls.Add(Me.a35)
        Me.Controls.Add(Me.a25)
        Me.Controls.Add(Me.a110)
        Me.Controls.Add(Me.a18)
        Me.Controls.Add(Me.a16)
        Me.Controls.Add(Me.a15)
        Me.Controls.Add(Me.a14)
        Me.Controls.Add(Me.a13)
        Me.Controls.Add(Me.a12)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnreset)
        Me.Controls.Add(Me.btnsmallest)
        Me.Controls.Add(Me.btnmedium)
        Me.Controls.Add(Me.btnlargest)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnwizard)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gblocks)
        Me.Controls.Add(Me.btnanswer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "WizardLevel1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WizardLevel1"
        Me.gblocks.ResumeLayout(False)
        Me.gblocks.PerformLayout()
        CType(Me.c710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnwizard As System.Windows.Forms.Button
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbcup1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcup3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gblocks As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnlargest As System.Windows.Forms.Button
    Friend WithEvents btnmedium As System.Windows.Forms.Button
    Friend WithEvents btnsmallest As System.Windows.Forms.Button
    Friend WithEvents btnreset As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents a12 As System.Windows.Forms.PictureBox
    Friend WithEvents a13 As System.Windows.Forms.PictureBox
    Friend WithEvents a14 As System.Windows.Forms.PictureBox
    Friend WithEvents a15 As System.Windows.Forms.PictureBox
    Friend WithEvents a16 As System.Windows.Forms.PictureBox
    Friend WithEvents a18 As System.Windows.Forms.PictureBox
    Friend WithEvents a110 As System.Windows.Forms.PictureBox
    Friend WithEvents a25 As System.Windows.Forms.PictureBox
    Friend WithEvents a35 As System.Windows.Forms.PictureBox
    Friend WithEvents a38 As System.Windows.Forms.PictureBox
    Friend WithEvents a58 As System.Windows.Forms.PictureBox
    Friend WithEvents a710 As System.Windows.Forms.PictureBox
    Friend WithEvents b12 As System.Windows.Forms.PictureBox
    Friend WithEvents b13 As System.Windows.Forms.PictureBox
    Friend WithEvents b14 As System.Windows.Forms.PictureBox
    Friend WithEvents b15 As System.Windows.Forms.PictureBox
    Friend WithEvents b16 As System.Windows.Forms.PictureBox
    Friend WithEvents b18 As System.Windows.Forms.PictureBox
    Friend WithEvents b110 As System.Windows.Forms.PictureBox
    Friend WithEvents b25 As System.Windows.Forms.PictureBox
    Friend WithEvents b35 As System.Windows.Forms.PictureBox
    Friend WithEvents b38 As System.Windows.Forms.PictureBox
    Friend WithEvents a310 As System.Windows.Forms.PictureBox
    Friend WithEvents b310 As System.Windows.Forms.PictureBox
    Friend WithEvents b58 As System.Windows.Forms.PictureBox
    Friend WithEvents b710 As System.Windows.Forms.PictureBox
    Friend WithEvents c12 As System.Windows.Forms.PictureBox
    Friend WithEvents c13 As System.Windows.Forms.PictureBox
    Friend WithEvents c14 As System.Windows.Forms.PictureBox
    Friend WithEvents c15 As System.Windows.Forms.PictureBox
    Friend WithEvents c16 As System.Windows.Forms.PictureBox
    Friend WithEvents c18 As System.Windows.Forms.PictureBox
    Friend WithEvents c110 As System.Windows.Forms.PictureBox
    Friend WithEvents c25 As System.Windows.Forms.PictureBox
    Friend WithEvents c35 As System.Windows.Forms.PictureBox
    Friend WithEvents c38 As System.Windows.Forms.PictureBox
    Friend WithEvents c310 As System.Windows.Forms.PictureBox
    Friend WithEvents c58 As System.Windows.Forms.PictureBox
    Friend WithEvents c710 As System.Windows.Forms.PictureBox
End Class
