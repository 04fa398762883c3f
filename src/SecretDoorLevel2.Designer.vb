<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecretDoorLevel2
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
        Me.components = New System.ComponentModel.Container
        Me.btnsecretdoor = New System.Windows.Forms.Button
        Me.btntry = New System.Windows.Forms.Button
        Me.gbcomb1 = New System.Windows.Forms.GroupBox
        Me.lblden3 = New System.Windows.Forms.Label
        Me.lblden2 = New System.Windows.Forms.Label
        Me.lblden1 = New System.Windows.Forms.Label
        Me.rblock3 = New System.Windows.Forms.RadioButton
        Me.rblock2 = New System.Windows.Forms.RadioButton
        Me.rblock1 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnanswer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.gblock1 = New System.Windows.Forms.GroupBox
        Me.lblwhole1 = New System.Windows.Forms.Label
        Me.lblden4 = New System.Windows.Forms.Label
        Me.lblnum = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.gbcomb2 = New System.Windows.Forms.GroupBox
        Me.lblbot4 = New System.Windows.Forms.Label
        Me.lblbot3 = New System.Windows.Forms.Label
        Me.lblbot2 = New System.Windows.Forms.Label
        Me.rbcomb3 = New System.Windows.Forms.RadioButton
        Me.rbcomb2 = New System.Windows.Forms.RadioButton
        Me.rbcomb1 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.gblock2 = New System.Windows.Forms.GroupBox
        Me.lblwhole2 = New System.Windows.Forms.Label
        Me.lblbot1 = New System.Windows.Forms.Label
        Me.lbltop = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lock4 = New System.Windows.Forms.PictureBox
        Me.lock3 = New System.Windows.Forms.PictureBox
        Me.lock2 = New System.Windows.Forms.PictureBox
        Me.lock1 = New System.Windows.Forms.PictureBox
        Me.pbopen = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.gbcomb1.SuspendLayout()
        Me.gblock1.SuspendLayout()
        Me.gbcomb2.SuspendLayout()
        Me.gblock2.SuspendLayout()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnsecretdoor
        '
        Me.btnsecretdoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsecretdoor.Font = New System.Drawing.Font("Futura Md BT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsecretdoor.Location = New System.Drawing.Point(696, 497)
        Me.btnsecretdoor.Name = "btnsecretdoor"
        Me.btnsecretdoor.Size = New System.Drawing.Size(122, 101)
        Me.btnsecretdoor.TabIndex = 48
        Me.btnsecretdoor.Text = "Back to The Secret Door Game"
        Me.btnsecretdoor.UseVisualStyleBackColor = False
        '
        'btntry
        '
        Me.btntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntry.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntry.Location = New System.Drawing.Point(696, 390)
        Me.btntry.Name = "btntry"
        Me.btntry.Size = New System.Drawing.Size(122, 101)
        Me.btntry.TabIndex = 47
        Me.btntry.Text = "Try Another Question"
        Me.btntry.UseVisualStyleBackColor = False
        '
        'gbcomb1
        '
        Me.gbcomb1.Controls.Add(Me.lblden3)
        Me.gbcomb1.Controls.Add(Me.lblden2)
        Me.gbcomb1.Controls.Add(Me.lblden1)
        Me.gbcomb1.Controls.Add(Me.rblock3)
        Me.gbcomb1.Controls.Add(Me.rblock2)
        Me.gbcomb1.Controls.Add(Me.rblock1)
        Me.gbcomb1.Controls.Add(Me.Label4)
        Me.gbcomb1.Controls.Add(Me.Label3)
        Me.gbcomb1.Controls.Add(Me.Label5)
        Me.gbcomb1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbcomb1.Location = New System.Drawing.Point(228, 262)
        Me.gbcomb1.Name = "gbcomb1"
        Me.gbcomb1.Size = New System.Drawing.Size(462, 125)
        Me.gbcomb1.TabIndex = 46
        Me.gbcomb1.TabStop = False
        Me.gbcomb1.Text = "Fraction Combinations for Lock #1"
        '
        'lblden3
        '
        Me.lblden3.AutoSize = True
        Me.lblden3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblden3.Location = New System.Drawing.Point(354, 57)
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
        Me.rblock3.Location = New System.Drawing.Point(337, 24)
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
        Me.Label5.Location = New System.Drawing.Point(344, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 25)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "___"
        '
        'btnanswer
        '
        Me.btnanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnanswer.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanswer.Location = New System.Drawing.Point(696, 286)
        Me.btnanswer.Name = "btnanswer"
        Me.btnanswer.Size = New System.Drawing.Size(122, 101)
        Me.btnanswer.TabIndex = 45
        Me.btnanswer.Text = "Check Answer"
        Me.btnanswer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(437, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 25)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Level 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(204, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(525, 75)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "This secret door seems to have 2 different locks," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "each with a different fraction combination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Find the 2 keys that will open the" & _
            " secret door." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gblock1
        '
        Me.gblock1.Controls.Add(Me.lblwhole1)
        Me.gblock1.Controls.Add(Me.lblden4)
        Me.gblock1.Controls.Add(Me.lblnum)
        Me.gblock1.Controls.Add(Me.Label11)
        Me.gblock1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblock1.Location = New System.Drawing.Point(387, 145)
        Me.gblock1.Name = "gblock1"
        Me.gblock1.Size = New System.Drawing.Size(138, 119)
        Me.gblock1.TabIndex = 49
        Me.gblock1.TabStop = False
        Me.gblock1.Text = "Lock #1"
        '
        'lblwhole1
        '
        Me.lblwhole1.AutoSize = True
        Me.lblwhole1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwhole1.Location = New System.Drawing.Point(27, 48)
        Me.lblwhole1.Name = "lblwhole1"
        Me.lblwhole1.Size = New System.Drawing.Size(26, 25)
        Me.lblwhole1.TabIndex = 52
        Me.lblwhole1.Text = "b"
        '
        'lblden4
        '
        Me.lblden4.AutoSize = True
        Me.lblden4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblden4.Location = New System.Drawing.Point(68, 62)
        Me.lblden4.Name = "lblden4"
        Me.lblden4.Size = New System.Drawing.Size(26, 25)
        Me.lblden4.TabIndex = 46
        Me.lblden4.Text = "b"
        '
        'lblnum
        '
        Me.lblnum.AutoSize = True
        Me.lblnum.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnum.Location = New System.Drawing.Point(68, 33)
        Me.lblnum.Name = "lblnum"
        Me.lblnum.Size = New System.Drawing.Size(26, 25)
        Me.lblnum.TabIndex = 45
        Me.lblnum.Text = "b"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(59, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 25)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "___"
        '
        'gbcomb2
        '
        Me.gbcomb2.Controls.Add(Me.lblbot4)
        Me.gbcomb2.Controls.Add(Me.lblbot3)
        Me.gbcomb2.Controls.Add(Me.lblbot2)
        Me.gbcomb2.Controls.Add(Me.rbcomb3)
        Me.gbcomb2.Controls.Add(Me.rbcomb2)
        Me.gbcomb2.Controls.Add(Me.rbcomb1)
        Me.gbcomb2.Controls.Add(Me.Label15)
        Me.gbcomb2.Controls.Add(Me.Label16)
        Me.gbcomb2.Controls.Add(Me.Label17)
        Me.gbcomb2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbcomb2.Location = New System.Drawing.Point(228, 529)
        Me.gbcomb2.Name = "gbcomb2"
        Me.gbcomb2.Size = New System.Drawing.Size(462, 125)
        Me.gbcomb2.TabIndex = 50
        Me.gbcomb2.TabStop = False
        Me.gbcomb2.Text = "Fraction Combinations for Lock #2"
        '
        'lblbot4
        '
        Me.lblbot4.AutoSize = True
        Me.lblbot4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbot4.Location = New System.Drawing.Point(354, 57)
        Me.lblbot4.Name = "lblbot4"
        Me.lblbot4.Size = New System.Drawing.Size(26, 25)
        Me.lblbot4.TabIndex = 46
        Me.lblbot4.Text = "b"
        '
        'lblbot3
        '
        Me.lblbot3.AutoSize = True
        Me.lblbot3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbot3.Location = New System.Drawing.Point(186, 57)
        Me.lblbot3.Name = "lblbot3"
        Me.lblbot3.Size = New System.Drawing.Size(26, 25)
        Me.lblbot3.TabIndex = 45
        Me.lblbot3.Text = "b"
        '
        'lblbot2
        '
        Me.lblbot2.AutoSize = True
        Me.lblbot2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbot2.Location = New System.Drawing.Point(23, 57)
        Me.lblbot2.Name = "lblbot2"
        Me.lblbot2.Size = New System.Drawing.Size(26, 25)
        Me.lblbot2.TabIndex = 44
        Me.lblbot2.Text = "b"
        '
        'rbcomb3
        '
        Me.rbcomb3.AutoSize = True
        Me.rbcomb3.Location = New System.Drawing.Point(337, 24)
        Me.rbcomb3.Name = "rbcomb3"
        Me.rbcomb3.Size = New System.Drawing.Size(43, 29)
        Me.rbcomb3.TabIndex = 2
        Me.rbcomb3.TabStop = True
        Me.rbcomb3.Text = "3"
        Me.rbcomb3.UseVisualStyleBackColor = True
        '
        'rbcomb2
        '
        Me.rbcomb2.AutoSize = True
        Me.rbcomb2.Location = New System.Drawing.Point(169, 24)
        Me.rbcomb2.Name = "rbcomb2"
        Me.rbcomb2.Size = New System.Drawing.Size(43, 29)
        Me.rbcomb2.TabIndex = 1
        Me.rbcomb2.TabStop = True
        Me.rbcomb2.Text = "2"
        Me.rbcomb2.UseVisualStyleBackColor = True
        '
        'rbcomb1
        '
        Me.rbcomb1.AutoSize = True
        Me.rbcomb1.Location = New System.Drawing.Point(6, 24)
        Me.rbcomb1.Name = "rbcomb1"
        Me.rbcomb1.Size = New System.Drawing.Size(43, 29)
        Me.rbcomb1.TabIndex = 0
        Me.rbcomb1.TabStop = True
        Me.rbcomb1.Text = "1"
        Me.rbcomb1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 25)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "___"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(176, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 25)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "___"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(344, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 25)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "___"
        '
        'gblock2
        '
        Me.gblock2.Controls.Add(Me.lblwhole2)
        Me.gblock2.Controls.Add(Me.lblbot1)
        Me.gblock2.Controls.Add(Me.lbltop)
        Me.gblock2.Controls.Add(Me.Label10)
        Me.gblock2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gblock2.Location = New System.Drawing.Point(387, 393)
        Me.gblock2.Name = "gblock2"
        Me.gblock2.Size = New System.Drawing.Size(138, 119)
        Me.gblock2.TabIndex = 51
        Me.gblock2.TabStop = False
        Me.gblock2.Text = "Lock #2"
        '
        'lblwhole2
        '
        Me.lblwhole2.AutoSize = True
        Me.lblwhole2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwhole2.Location = New System.Drawing.Point(17, 49)
        Me.lblwhole2.Name = "lblwhole2"
        Me.lblwhole2.Size = New System.Drawing.Size(26, 25)
        Me.lblwhole2.TabIndex = 52
        Me.lblwhole2.Text = "b"
        '
        'lblbot1
        '
        Me.lblbot1.AutoSize = True
        Me.lblbot1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbot1.Location = New System.Drawing.Point(50, 62)
        Me.lblbot1.Name = "lblbot1"
        Me.lblbot1.Size = New System.Drawing.Size(26, 25)
        Me.lblbot1.TabIndex = 46
        Me.lblbot1.Text = "b"
        '
        'lbltop
        '
        Me.lbltop.AutoSize = True
        Me.lbltop.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltop.Location = New System.Drawing.Point(50, 33)
        Me.lbltop.Name = "lbltop"
        Me.lbltop.Size = New System.Drawing.Size(26, 25)
        Me.lbltop.TabIndex = 45
        Me.lbltop.Text = "b"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 37)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 25)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "___"
        '
        'lock4
        '
        Me.lock4.BackgroundImage = My.Resources.Resources.l2lock4
        Me.lock4.Location = New System.Drawing.Point(819, 72)
        Me.lock4.Name = "lock4"
        Me.lock4.Size = New System.Drawing.Size(86, 160)
        Me.lock4.TabIndex = 57
        Me.lock4.TabStop = False
        '
        'lock3
        '
        Me.lock3.BackgroundImage = My.Resources.Resources.l2lock3
        Me.lock3.Location = New System.Drawing.Point(819, 72)
        Me.lock3.Name = "lock3"
        Me.lock3.Size = New System.Drawing.Size(86, 160)
        Me.lock3.TabIndex = 56
        Me.lock3.TabStop = False
        '
        'lock2
        '
        Me.lock2.BackgroundImage = My.Resources.Resources.l2lock2
        Me.lock2.Location = New System.Drawing.Point(819, 72)
        Me.lock2.Name = "lock2"
        Me.lock2.Size = New System.Drawing.Size(86, 160)
        Me.lock2.TabIndex = 55
        Me.lock2.TabStop = False
        '
        'lock1
        '
        Me.lock1.BackgroundImage = My.Resources.Resources.l2lock1
        Me.lock1.Location = New System.Drawing.Point(819, 72)
        Me.lock1.Name = "lock1"
        Me.lock1.Size = New System.Drawing.Size(86, 160)
        Me.lock1.TabIndex = 54
        Me.lock1.TabStop = False
        '
        'pbopen
        '
        Me.pbopen.BackgroundImage = My.Resources.Resources.l2unlock
        Me.pbopen.Location = New System.Drawing.Point(747, 25)
        Me.pbopen.Name = "pbopen"
        Me.pbopen.Size = New System.Drawing.Size(233, 225)
        Me.pbopen.TabIndex = 53
        Me.pbopen.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.lock2a
        Me.PictureBox1.Location = New System.Drawing.Point(747, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(233, 225)
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = False
        '
        'SecretDoorLevel2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.lock4)
        Me.Controls.Add(Me.lock3)
        Me.Controls.Add(Me.lock2)
        Me.Controls.Add(Me.lock1)
        Me.Controls.Add(Me.pbopen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.gblock2)
        Me.Controls.Add(Me.gbcomb2)
        Me.Controls.Add(Me.gblock1)
        Me.Controls.Add(Me.btnsecretdoor)
        Me.Controls.Add(Me.btntry)
        Me.Controls.Add(Me.gbcomb1)
        Me.Controls.Add(Me.btnanswer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "SecretDoorLevel2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SecretDoorLevel2"
        Me.gbcomb1.ResumeLayout(False)
        Me.gbcomb1.PerformLayout()
        Me.gblock1.ResumeLayout(False)
        Me.gblock1.PerformLayout()
        Me.gbcomb2.ResumeLayout(False)
        Me.gbcomb2.PerformLayout()
        Me.gblock2.ResumeLayout(False)
        Me.gblock2.PerformLayout()
        CType(Me.lock4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbopen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnsecretdoor As System.Windows.Forms.Button
    Friend WithEvents btntry As System.Windows.Forms.Button
    Friend WithEvents gbcomb1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblden3 As System.Windows.Forms.Label
    Friend WithEvents lblden2 As System.Windows.Forms.Label
    Friend WithEvents lblden1 As System.Windows.Forms.Label
    Friend WithEvents rblock3 As System.Windows.Forms.RadioButton
    Friend WithEvents rblock2 As System.Windows.Forms.RadioButton
    Friend WithEvents rblock1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnanswer As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gblock1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblden4 As System.Windows.Forms.Label
    Friend WithEvents lblnum As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents gbcomb2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblbot4 As System.Windows.Forms.Label
    Friend WithEvents lblbot3 As System.Windows.Forms.Label
    Friend WithEvents lblbot2 As System.Windows.Forms.Label
    Friend WithEvents rbcomb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcomb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcomb1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents gblock2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblbot1 As System.Windows.Forms.Label
    Friend WithEvents lbltop As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblwhole1 As System.Windows.Forms.Label
    Friend WithEvents lblwhole2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbopen As System.Windows.Forms.PictureBox
    Friend WithEvents lock1 As System.Windows.Forms.PictureBox
    Friend WithEvents lock2 As System.Windows.Forms.PictureBox
    Friend WithEvents lock3 As System.Windows.Forms.PictureBox
    Friend WithEvents lock4 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
