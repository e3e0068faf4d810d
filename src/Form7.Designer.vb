<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Lbl_inf2 = New civetFarm.lbl_inf()
        Me.Lbl_inf1 = New civetFarm.lbl_inf()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.blue_scalloped_frame
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(254, 160)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(504, 340)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Indigo
        Me.Label1.Location = New System.Drawing.Point(338, 227)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(326, 70)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Best Score"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Button_Close_01
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(931, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 50)
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'Lbl_inf2
        '
        Me.Lbl_inf2.AutoSize = True
        Me.Lbl_inf2.BackColor = System.Drawing.Color.White
        Me.Lbl_inf2.Font = New System.Drawing.Font("Lucida Handwriting", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_inf2.ForeColor = System.Drawing.Color.Indigo
        Me.Lbl_inf2.Location = New System.Drawing.Point(356, 376)
        Me.Lbl_inf2.Name = "Lbl_inf2"
        Me.Lbl_inf2.Size = New System.Drawing.Size(137, 36)
        Me.Lbl_inf2.TabIndex = 16
        Me.Lbl_inf2.Text = "Lbl_inf2"
        Me.Lbl_inf2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_inf1
        '
        Me.Lbl_inf1.AutoSize = True
        Me.Lbl_inf1.BackColor = System.Drawing.Color.White
        Me.Lbl_inf1.Font = New System.Drawing.Font("Lucida Handwriting", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_inf1.ForeColor = System.Drawing.Color.Indigo
        Me.Lbl_inf1.Location = New System.Drawing.Point(353, 309)
        Me.Lbl_inf1.Name = "Lbl_inf1"
        Me.Lbl_inf1.Size = New System.Drawing.Size(200, 52)
        Me.Lbl_inf1.TabIndex = 15
        Me.Lbl_inf1.Text = "Lbl_inf1"
        Me.Lbl_inf1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._1024_896_MorningFarmBackground
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Lbl_inf2)
        Me.Controls.Add(Me.Lbl_inf1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Indigo
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Take Care The Civets!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_inf1 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf2 As civetFarm.lbl_inf
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
