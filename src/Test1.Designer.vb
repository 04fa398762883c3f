<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test1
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
        Me.btngo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblquest = New System.Windows.Forms.Label
        Me.t = New System.Windows.Forms.RadioButton
        Me.f = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.quest = New System.Windows.Forms.Label
        Me.pbanna = New System.Windows.Forms.PictureBox
        Me.pbjean = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btngo
        '
        Me.btngo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btngo.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngo.Location = New System.Drawing.Point(409, 519)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(164, 135)
        Me.btngo.TabIndex = 77
        Me.btngo.Text = "Continue"
        Me.btngo.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(441, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 45)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Test"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblquest
        '
        Me.lblquest.AutoSize = True
        Me.lblquest.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblquest.Location = New System.Drawing.Point(12, 115)
        Me.lblquest.Name = "lblquest"
        Me.lblquest.Size = New System.Drawing.Size(983, 135)
        Me.lblquest.TabIndex = 78
        Me.lblquest.Text = "All of the questions will have true or false answers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please check either true or fals" & _
            "e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then click continue."
        Me.lblquest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.AutoSize = True
        Me.t.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t.Location = New System.Drawing.Point(41, 52)
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(77, 29)
        Me.t.TabIndex = 79
        Me.t.TabStop = True
        Me.t.Text = "True"
        Me.t.UseVisualStyleBackColor = True
        '
        'f
        '
        Me.f.AutoSize = True
        Me.f.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f.Location = New System.Drawing.Point(41, 87)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(85, 29)
        Me.f.TabIndex = 80
        Me.f.TabStop = True
        Me.f.Text = "False"
        Me.f.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t)
        Me.GroupBox1.Controls.Add(Me.f)
        Me.GroupBox1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(409, 381)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(164, 132)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Check either true or false"
        Me.GroupBox1.Visible = False
        '
        'quest
        '
        Me.quest.AutoSize = True
        Me.quest.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quest.Location = New System.Drawing.Point(355, 279)
        Me.quest.Name = "quest"
        Me.quest.Size = New System.Drawing.Size(247, 45)
        Me.quest.TabIndex = 82
        Me.quest.Text = "12/18 = 2/3"
        Me.quest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.quest.Visible = False
        '
        'pbanna
        '
        Me.pbanna.BackgroundImage = My.Resources.Resources.Annasmall1
        Me.pbanna.Location = New System.Drawing.Point(722, 279)
        Me.pbanna.Name = "pbanna"
        Me.pbanna.Size = New System.Drawing.Size(197, 302)
        Me.pbanna.TabIndex = 112
        Me.pbanna.TabStop = False
        '
        'pbjean
        '
        Me.pbjean.BackgroundImage = My.Resources.Resources.jeansmall1
        Me.pbjean.Location = New System.Drawing.Point(718, 265)
        Me.pbjean.Name = "pbjean"
        Me.pbjean.Size = New System.Drawing.Size(201, 330)
        Me.pbjean.TabIndex = 111
        Me.pbjean.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.treasure_chest23
        Me.PictureBox8.Location = New System.Drawing.Point(61, 329)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(239, 133)
        Me.PictureBox8.TabIndex = 83
        Me.PictureBox8.TabStop = False
        '
        'Test1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbanna)
        Me.Controls.Add(Me.pbjean)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.quest)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblquest)
        Me.Controls.Add(Me.btngo)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Test1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblquest As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.RadioButton
    Friend WithEvents f As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents quest As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbanna As System.Windows.Forms.PictureBox
    Friend WithEvents pbjean As System.Windows.Forms.PictureBox
End Class
