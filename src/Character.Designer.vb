<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Character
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnJean = New System.Windows.Forms.Button()
        Me.btnAnna = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(383, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choose a character"
        '
        'btnJean
        '
        Me.btnJean.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnJean.BackgroundImage = My.Resources.Resources.good_jean
        Me.btnJean.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJean.Location = New System.Drawing.Point(498, 44)
        Me.btnJean.Name = "btnJean"
        Me.btnJean.Size = New System.Drawing.Size(297, 563)
        Me.btnJean.TabIndex = 1
        Me.btnJean.Text = "Jean"
        Me.btnJean.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJean.UseVisualStyleBackColor = False
        '
        'btnAnna
        '
        Me.btnAnna.BackColor = System.Drawing.Color.Red
        Me.btnAnna.BackgroundImage = My.Resources.Resources.Anna
        Me.btnAnna.Font = New System.Drawing.Font("Futura Md BT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnna.Location = New System.Drawing.Point(192, 44)
        Me.btnAnna.Name = "btnAnna"
        Me.btnAnna.Size = New System.Drawing.Size(300, 563)
        Me.btnAnna.TabIndex = 0
        Me.btnAnna.Text = "Anna"
        Me.btnAnna.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnna.UseVisualStyleBackColor = False
        '
        'Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnJean)
        Me.Controls.Add(Me.btnAnna)
        Me.Name = "Character"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Character"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnna As System.Windows.Forms.Button
    Friend WithEvents btnJean As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
