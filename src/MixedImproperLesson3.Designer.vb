<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MixedImproperLesson3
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnback = New System.Windows.Forms.Button
        Me.btnmap = New System.Windows.Forms.Button
        Me.btngo = New System.Windows.Forms.Button
        Me.btnimproper = New System.Windows.Forms.Button
        Me.btnmixed = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.n1 = New System.Windows.Forms.Label
        Me.n2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.d2 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.w1 = New System.Windows.Forms.Label
        Me.d1 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.w2 = New System.Windows.Forms.TextBox
        Me.btncheck = New System.Windows.Forms.Button
        Me.pbanna = New System.Windows.Forms.PictureBox
        Me.pbjean = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(271, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(412, 25)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Mixed and Improper Fractions Lesson"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnback
        '
        Me.btnback.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnback.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnback.Location = New System.Drawing.Point(12, 519)
        Me.btnback.Name = "btnback"
        Me.btnback.Size = New System.Drawing.Size(158, 135)
        Me.btnback.TabIndex = 74
        Me.btnback.Text = "Back to Previous Screen"
        Me.btnback.UseVisualStyleBackColor = False
        '
        'btnmap
        '
        Me.btnmap.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmap.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmap.Location = New System.Drawing.Point(12, 373)
        Me.btnmap.Name = "btnmap"
        Me.btnmap.Size = New System.Drawing.Size(158, 135)
        Me.btnmap.TabIndex = 73
        Me.btnmap.Text = "Back to the Treasure Map"
        Me.btnmap.UseVisualStyleBackColor = False
        '
        'btngo
        '
        Me.btngo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btngo.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngo.Location = New System.Drawing.Point(822, 519)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(158, 135)
        Me.btngo.TabIndex = 72
        Me.btngo.Text = "Go To The Secret Door Game"
        Me.btngo.UseVisualStyleBackColor = False
        '
        'btnimproper
        '
        Me.btnimproper.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnimproper.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnimproper.Location = New System.Drawing.Point(237, 99)
        Me.btnimproper.Name = "btnimproper"
        Me.btnimproper.Size = New System.Drawing.Size(229, 145)
        Me.btnimproper.TabIndex = 89
        Me.btnimproper.Text = "CLICK HERE to Try Converting Mixed Fractions into Improper Fractions"
        Me.btnimproper.UseVisualStyleBackColor = False
        '
        'btnmixed
        '
        Me.btnmixed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmixed.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmixed.Location = New System.Drawing.Point(472, 99)
        Me.btnmixed.Name = "btnmixed"
        Me.btnmixed.Size = New System.Drawing.Size(229, 145)
        Me.btnmixed.TabIndex = 88
        Me.btnmixed.Text = "CLICK HERE to Try Converting Improper Fractions into Mixed Fractions"
        Me.btnmixed.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(337, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 25)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "Try some on your own..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'n1
        '
        Me.n1.AutoSize = True
        Me.n1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n1.Location = New System.Drawing.Point(324, 315)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(43, 45)
        Me.n1.TabIndex = 91
        Me.n1.Text = "1"
        Me.n1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.n1.Visible = False
        '
        'n2
        '
        Me.n2.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n2.Location = New System.Drawing.Point(547, 308)
        Me.n2.Name = "n2"
        Me.n2.Size = New System.Drawing.Size(72, 52)
        Me.n2.TabIndex = 92
        Me.n2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.n2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Futura Md BT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(237, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(464, 42)
        Me.Button1.TabIndex = 94
        Me.Button1.Text = "HINT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'd2
        '
        Me.d2.AutoSize = True
        Me.d2.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.Location = New System.Drawing.Point(552, 369)
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(66, 45)
        Me.d2.TabIndex = 96
        Me.d2.Text = "15"
        Me.d2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.d2.Visible = False
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(403, 347)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(51, 45)
        Me.lbl2.TabIndex = 97
        Me.lbl2.Text = "="
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl2.Visible = False
        '
        'w1
        '
        Me.w1.AutoSize = True
        Me.w1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w1.Location = New System.Drawing.Point(288, 347)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(43, 45)
        Me.w1.TabIndex = 98
        Me.w1.Text = "1"
        Me.w1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.w1.Visible = False
        '
        'd1
        '
        Me.d1.AutoSize = True
        Me.d1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.Location = New System.Drawing.Point(324, 369)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(66, 45)
        Me.d1.TabIndex = 99
        Me.d1.Text = "15"
        Me.d1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.d1.Visible = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(320, 324)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(77, 45)
        Me.lbl1.TabIndex = 100
        Me.lbl1.Text = "___"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1.Visible = False
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(547, 323)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(77, 45)
        Me.lbl3.TabIndex = 101
        Me.lbl3.Text = "___"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl3.Visible = False
        '
        'w2
        '
        Me.w2.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w2.Location = New System.Drawing.Point(469, 344)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(72, 52)
        Me.w2.TabIndex = 102
        Me.w2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.w2.Visible = False
        '
        'btncheck
        '
        Me.btncheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncheck.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncheck.Location = New System.Drawing.Point(237, 417)
        Me.btncheck.Name = "btncheck"
        Me.btncheck.Size = New System.Drawing.Size(464, 66)
        Me.btncheck.TabIndex = 103
        Me.btncheck.Text = "Check Answer"
        Me.btncheck.UseVisualStyleBackColor = False
        '
        'pbanna
        '
        Me.pbanna.BackgroundImage = My.Resources.Resources.Annasmall22
        Me.pbanna.Location = New System.Drawing.Point(746, 49)
        Me.pbanna.Name = "pbanna"
        Me.pbanna.Size = New System.Drawing.Size(197, 302)
        Me.pbanna.TabIndex = 106
        Me.pbanna.TabStop = False
        '
        'pbjean
        '
        Me.pbjean.BackgroundImage = My.Resources.Resources.jeansmall22
        Me.pbjean.Location = New System.Drawing.Point(749, 100)
        Me.pbjean.Name = "pbjean"
        Me.pbjean.Size = New System.Drawing.Size(201, 330)
        Me.pbjean.TabIndex = 105
        Me.pbjean.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.fairy12
        Me.PictureBox8.Location = New System.Drawing.Point(3, 49)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(228, 265)
        Me.PictureBox8.TabIndex = 104
        Me.PictureBox8.TabStop = False
        '
        'MixedImproperLesson3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.pbanna)
        Me.Controls.Add(Me.pbjean)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.btncheck)
        Me.Controls.Add(Me.w2)
        Me.Controls.Add(Me.d1)
        Me.Controls.Add(Me.w1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.d2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnimproper)
        Me.Controls.Add(Me.btnmixed)
        Me.Controls.Add(Me.btnback)
        Me.Controls.Add(Me.btnmap)
        Me.Controls.Add(Me.btngo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lbl3)
        Me.Name = "MixedImproperLesson3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HINT: Mixed Fractions into Improper Fractions"
        CType(Me.pbanna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbjean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnback As System.Windows.Forms.Button
    Friend WithEvents btnmap As System.Windows.Forms.Button
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents btnimproper As System.Windows.Forms.Button
    Friend WithEvents btnmixed As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents n1 As System.Windows.Forms.Label
    Friend WithEvents n2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents w1 As System.Windows.Forms.Label
    Friend WithEvents d1 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents w2 As System.Windows.Forms.TextBox
    Friend WithEvents btncheck As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbanna As System.Windows.Forms.PictureBox
    Friend WithEvents pbjean As System.Windows.Forms.PictureBox
End Class
