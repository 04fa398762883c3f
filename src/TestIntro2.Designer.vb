<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestIntro2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestIntro2))
        Me.lblkeys = New System.Windows.Forms.Label()
        Me.btngo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblkeys2 = New System.Windows.Forms.Label()
        Me.lblkeys3 = New System.Windows.Forms.Label()
        Me.lblquest = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblkeys
        '
        Me.lblkeys.AutoSize = True
        Me.lblkeys.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeys.Location = New System.Drawing.Point(145, 11)
        Me.lblkeys.Name = "lblkeys"
        Me.lblkeys.Size = New System.Drawing.Size(43, 45)
        Me.lblkeys.TabIndex = 76
        Me.lblkeys.Text = "3"
        Me.lblkeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btngo
        '
        Me.btngo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btngo.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngo.Location = New System.Drawing.Point(778, 521)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(158, 135)
        Me.btngo.TabIndex = 75
        Me.btngo.Text = "Continue"
        Me.btngo.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(57, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(836, 495)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkeys2
        '
        Me.lblkeys2.AutoSize = True
        Me.lblkeys2.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeys2.Location = New System.Drawing.Point(475, 55)
        Me.lblkeys2.Name = "lblkeys2"
        Me.lblkeys2.Size = New System.Drawing.Size(43, 45)
        Me.lblkeys2.TabIndex = 77
        Me.lblkeys2.Text = "3"
        Me.lblkeys2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkeys3
        '
        Me.lblkeys3.AutoSize = True
        Me.lblkeys3.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeys3.Location = New System.Drawing.Point(628, 280)
        Me.lblkeys3.Name = "lblkeys3"
        Me.lblkeys3.Size = New System.Drawing.Size(43, 45)
        Me.lblkeys3.TabIndex = 78
        Me.lblkeys3.Text = "3"
        Me.lblkeys3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblquest
        '
        Me.lblquest.AutoSize = True
        Me.lblquest.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblquest.Location = New System.Drawing.Point(593, 325)
        Me.lblquest.Name = "lblquest"
        Me.lblquest.Size = New System.Drawing.Size(43, 45)
        Me.lblquest.TabIndex = 79
        Me.lblquest.Text = "3"
        Me.lblquest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.treasure_chest22
        Me.PictureBox8.Location = New System.Drawing.Point(354, 517)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(238, 137)
        Me.PictureBox8.TabIndex = 80
        Me.PictureBox8.TabStop = False
        '
        'TestIntro2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.lblquest)
        Me.Controls.Add(Me.lblkeys3)
        Me.Controls.Add(Me.lblkeys2)
        Me.Controls.Add(Me.lblkeys)
        Me.Controls.Add(Me.btngo)
        Me.Controls.Add(Me.Label1)
        Me.Name = "TestIntro2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TestIntro2"
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblkeys As System.Windows.Forms.Label
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblkeys2 As System.Windows.Forms.Label
    Friend WithEvents lblkeys3 As System.Windows.Forms.Label
    Friend WithEvents lblquest As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
End Class
