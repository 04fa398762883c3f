<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TreasureMap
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
        Me.btnwizard = New System.Windows.Forms.Button
        Me.btncomp = New System.Windows.Forms.Button
        Me.btnmix = New System.Windows.Forms.Button
        Me.btnequ = New System.Windows.Forms.Button
        Me.btntest = New System.Windows.Forms.Button
        Me.btnsecretdoor = New System.Windows.Forms.Button
        Me.btnappletree = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btncredits = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnwizard
        '
        Me.btnwizard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnwizard.BackgroundImage = My.Resources.Resources.wizardbutton
        Me.btnwizard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnwizard.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwizard.Location = New System.Drawing.Point(777, 12)
        Me.btnwizard.Name = "btnwizard"
        Me.btnwizard.Size = New System.Drawing.Size(142, 178)
        Me.btnwizard.TabIndex = 16
        Me.btnwizard.Text = "The Wizard Game"
        Me.btnwizard.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnwizard.UseVisualStyleBackColor = False
        '
        'btncomp
        '
        Me.btncomp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncomp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncomp.Location = New System.Drawing.Point(744, 288)
        Me.btncomp.Name = "btncomp"
        Me.btncomp.Size = New System.Drawing.Size(160, 95)
        Me.btncomp.TabIndex = 19
        Me.btncomp.Text = "Comparing Fractions Lesson"
        Me.btncomp.UseVisualStyleBackColor = False
        '
        'btnmix
        '
        Me.btnmix.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmix.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmix.Location = New System.Drawing.Point(77, 497)
        Me.btnmix.Name = "btnmix"
        Me.btnmix.Size = New System.Drawing.Size(160, 157)
        Me.btnmix.TabIndex = 18
        Me.btnmix.Text = "Mixed and Improper Fractions Lesson"
        Me.btnmix.UseVisualStyleBackColor = False
        '
        'btnequ
        '
        Me.btnequ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnequ.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnequ.Location = New System.Drawing.Point(77, 232)
        Me.btnequ.Name = "btnequ"
        Me.btnequ.Size = New System.Drawing.Size(160, 95)
        Me.btnequ.TabIndex = 17
        Me.btnequ.Text = "Equivalent Fractions Lesson"
        Me.btnequ.UseVisualStyleBackColor = False
        '
        'btntest
        '
        Me.btntest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btntest.BackgroundImage = My.Resources.Resources.treasure_chest2
        Me.btntest.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntest.Location = New System.Drawing.Point(249, 12)
        Me.btntest.Name = "btntest"
        Me.btntest.Size = New System.Drawing.Size(234, 178)
        Me.btntest.TabIndex = 20
        Me.btntest.Text = "Test"
        Me.btntest.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btntest.UseVisualStyleBackColor = False
        '
        'btnsecretdoor
        '
        Me.btnsecretdoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsecretdoor.BackgroundImage = My.Resources.Resources.secretdoorbutton
        Me.btnsecretdoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsecretdoor.ForeColor = System.Drawing.Color.Black
        Me.btnsecretdoor.Location = New System.Drawing.Point(710, 467)
        Me.btnsecretdoor.Name = "btnsecretdoor"
        Me.btnsecretdoor.Size = New System.Drawing.Size(148, 197)
        Me.btnsecretdoor.TabIndex = 15
        Me.btnsecretdoor.Text = "Secret Door Game"
        Me.btnsecretdoor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnsecretdoor.UseVisualStyleBackColor = False
        '
        'btnappletree
        '
        Me.btnappletree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnappletree.BackgroundImage = My.Resources.Resources.appletreesmall1
        Me.btnappletree.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnappletree.ForeColor = System.Drawing.Color.Black
        Me.btnappletree.Location = New System.Drawing.Point(337, 276)
        Me.btnappletree.Name = "btnappletree"
        Me.btnappletree.Size = New System.Drawing.Size(201, 200)
        Me.btnappletree.TabIndex = 14
        Me.btnappletree.Text = "Apple Tree Game"
        Me.btnappletree.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnappletree.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(875, 550)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 54)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Quit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btncredits
        '
        Me.btncredits.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btncredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncredits.Location = New System.Drawing.Point(875, 610)
        Me.btncredits.Name = "btncredits"
        Me.btncredits.Size = New System.Drawing.Size(103, 54)
        Me.btncredits.TabIndex = 22
        Me.btncredits.Text = "Credits"
        Me.btncredits.UseVisualStyleBackColor = False
        '
        'TreasureMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.treasure_map5
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.btncredits)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btntest)
        Me.Controls.Add(Me.btncomp)
        Me.Controls.Add(Me.btnmix)
        Me.Controls.Add(Me.btnequ)
        Me.Controls.Add(Me.btnwizard)
        Me.Controls.Add(Me.btnsecretdoor)
        Me.Controls.Add(Me.btnappletree)
        Me.Name = "TreasureMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TreasureMap"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnwizard As System.Windows.Forms.Button
    Friend WithEvents btnsecretdoor As System.Windows.Forms.Button
    Friend WithEvents btnappletree As System.Windows.Forms.Button
    Friend WithEvents btncomp As System.Windows.Forms.Button
    Friend WithEvents btnmix As System.Windows.Forms.Button
    Friend WithEvents btnequ As System.Windows.Forms.Button
    Friend WithEvents btntest As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btncredits As System.Windows.Forms.Button
End Class
