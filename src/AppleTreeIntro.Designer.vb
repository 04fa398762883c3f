<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppleTreeIntro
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
        Me.lblname = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btngo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbanna = New System.Windows.Forms.PictureBox()
        Me.pbjean = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblname
        '
        Me.lblname.AutoSize = True
        Me.lblname.BackColor = System.Drawing.Color.White
        Me.lblname.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.Location = New System.Drawing.Point(296, 216)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(73, 25)
        Me.lblname.TabIndex = 18
        Me.lblname.Text = "name"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(366, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(394, 25)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "chose the correct number of apples."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(218, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(607, 25)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "To do so he must choose the correct bag of blue apples."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(223, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(602, 25)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "The gardener must prepare a magical pie for the king."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btngo
        '
        Me.btngo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btngo.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngo.Location = New System.Drawing.Point(822, 495)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(158, 159)
        Me.btngo.TabIndex = 19
        Me.btngo.Text = "Continue"
        Me.btngo.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(451, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 25)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Apple Tree"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Fractions.My.Resources.Resources.gardenerSMALL
        Me.PictureBox1.Location = New System.Drawing.Point(639, 299)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(177, 372)
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'pbanna
        '
        Me.pbanna.BackgroundImage = Global.Fractions.My.Resources.Resources.Annasmall1
        Me.pbanna.Location = New System.Drawing.Point(408, 340)
        Me.pbanna.Name = "pbanna"
        Me.pbanna.Size = New System.Drawing.Size(197, 302)
        Me.pbanna.TabIndex = 70
        Me.pbanna.TabStop = False
        '
        'pbjean
        '
        Me.pbjean.BackgroundImage = Global.Fractions.My.Resources.Resources.jeansmall1
        Me.pbjean.Location = New System.Drawing.Point(408, 329)
        Me.pbjean.Name = "pbjean"
        Me.pbjean.Size = New System.Drawing.Size(201, 330)
        Me.pbjean.TabIndex = 69
        Me.pbjean.TabStop = False
        '
        'AppleTreeIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackgroundImage = Global.Fractions.My.Resources.Resources.wordbubbleFAIRYBIG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbanna)
        Me.Controls.Add(Me.pbjean)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btngo)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Name = "AppleTreeIntro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppleTreeIntro"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbanna As System.Windows.Forms.PictureBox
    Friend WithEvents pbjean As System.Windows.Forms.PictureBox
End Class
