<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestIntro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestIntro))
        Me.btngo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblkeys = New System.Windows.Forms.Label()
        Me.k2 = New System.Windows.Forms.PictureBox()
        Me.k3 = New System.Windows.Forms.PictureBox()
        Me.k1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btngo
        '
        Me.btngo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btngo.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngo.Location = New System.Drawing.Point(822, 519)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(158, 135)
        Me.btngo.TabIndex = 72
        Me.btngo.Text = "Continue"
        Me.btngo.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(101, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(798, 495)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkeys
        '
        Me.lblkeys.AutoSize = True
        Me.lblkeys.Font = New System.Drawing.Font("Futura Md BT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeys.Location = New System.Drawing.Point(524, 369)
        Me.lblkeys.Name = "lblkeys"
        Me.lblkeys.Size = New System.Drawing.Size(43, 45)
        Me.lblkeys.TabIndex = 73
        Me.lblkeys.Text = "3"
        Me.lblkeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'k2
        '
        Me.k2.BackgroundImage = My.Resources.Resources.magicalkey
        Me.k2.Location = New System.Drawing.Point(442, 503)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(94, 162)
        Me.k2.TabIndex = 77
        Me.k2.TabStop = False
        '
        'k3
        '
        Me.k3.BackgroundImage = My.Resources.Resources.magicalkey
        Me.k3.Location = New System.Drawing.Point(542, 503)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(94, 162)
        Me.k3.TabIndex = 76
        Me.k3.TabStop = False
        '
        'k1
        '
        Me.k1.BackgroundImage = My.Resources.Resources.magicalkey
        Me.k1.Location = New System.Drawing.Point(342, 503)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(94, 162)
        Me.k1.TabIndex = 75
        Me.k1.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.treasure_chest21
        Me.PictureBox8.Location = New System.Drawing.Point(41, 507)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(240, 133)
        Me.PictureBox8.TabIndex = 74
        Me.PictureBox8.TabStop = False
        '
        'TestIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.k2)
        Me.Controls.Add(Me.k3)
        Me.Controls.Add(Me.k1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.lblkeys)
        Me.Controls.Add(Me.btngo)
        Me.Controls.Add(Me.Label1)
        Me.Name = "TestIntro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TestIntro"
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblkeys As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
End Class
