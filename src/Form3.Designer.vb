<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_goTo2 = New civetFarm.btn_goTo()
        Me.Lbl_coffee3 = New civetFarm.lbl_coffee()
        Me.Lbl_coffee2 = New civetFarm.lbl_coffee()
        Me.Lbl_coffee1 = New civetFarm.lbl_coffee()
        Me.Lbl_cash1 = New civetFarm.lbl_cash()
        Me.Btn_goTo1 = New civetFarm.btn_goTo()
        Me.Lbl_inf8 = New civetFarm.lbl_inf()
        Me.Lbl_inf7 = New civetFarm.lbl_inf()
        Me.Lbl_inf6 = New civetFarm.lbl_inf()
        Me.Lbl_inf5 = New civetFarm.lbl_inf()
        Me.Lbl_inf4 = New civetFarm.lbl_inf()
        Me.Lbl_inf3 = New civetFarm.lbl_inf()
        Me.Lbl_inf2 = New civetFarm.lbl_inf()
        Me.Lbl_inf1 = New civetFarm.lbl_inf()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.CadetBlue
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(767, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 27)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Day"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.dockbar2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(994, 154)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.CadetBlue
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Button_Close_01
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(923, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 50)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Timer1
        '
        '
        'Btn_goTo2
        '
        Me.Btn_goTo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo2.Location = New System.Drawing.Point(796, 256)
        Me.Btn_goTo2.Name = "Btn_goTo2"
        Me.Btn_goTo2.Size = New System.Drawing.Size(200, 90)
        Me.Btn_goTo2.TabIndex = 37
        Me.Btn_goTo2.TabStop = False
        '
        'Lbl_coffee3
        '
        Me.Lbl_coffee3.AutoSize = True
        Me.Lbl_coffee3.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_coffee3.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_coffee3.ForeColor = System.Drawing.Color.White
        Me.Lbl_coffee3.Location = New System.Drawing.Point(718, 107)
        Me.Lbl_coffee3.Name = "Lbl_coffee3"
        Me.Lbl_coffee3.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_coffee3.TabIndex = 36
        Me.Lbl_coffee3.Text = "0"
        '
        'Lbl_coffee2
        '
        Me.Lbl_coffee2.AutoSize = True
        Me.Lbl_coffee2.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_coffee2.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_coffee2.ForeColor = System.Drawing.Color.White
        Me.Lbl_coffee2.Location = New System.Drawing.Point(632, 107)
        Me.Lbl_coffee2.Name = "Lbl_coffee2"
        Me.Lbl_coffee2.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_coffee2.TabIndex = 35
        Me.Lbl_coffee2.Text = "0"
        '
        'Lbl_coffee1
        '
        Me.Lbl_coffee1.AutoSize = True
        Me.Lbl_coffee1.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_coffee1.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_coffee1.ForeColor = System.Drawing.Color.White
        Me.Lbl_coffee1.Location = New System.Drawing.Point(542, 107)
        Me.Lbl_coffee1.Name = "Lbl_coffee1"
        Me.Lbl_coffee1.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_coffee1.TabIndex = 34
        Me.Lbl_coffee1.Text = "0"
        '
        'Lbl_cash1
        '
        Me.Lbl_cash1.AutoSize = True
        Me.Lbl_cash1.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_cash1.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_cash1.ForeColor = System.Drawing.Color.White
        Me.Lbl_cash1.Location = New System.Drawing.Point(846, 80)
        Me.Lbl_cash1.Name = "Lbl_cash1"
        Me.Lbl_cash1.Size = New System.Drawing.Size(43, 23)
        Me.Lbl_cash1.TabIndex = 33
        Me.Lbl_cash1.Text = "200"
        '
        'Btn_goTo1
        '
        Me.Btn_goTo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo1.Location = New System.Drawing.Point(794, 160)
        Me.Btn_goTo1.Name = "Btn_goTo1"
        Me.Btn_goTo1.Size = New System.Drawing.Size(200, 90)
        Me.Btn_goTo1.TabIndex = 17
        Me.Btn_goTo1.TabStop = False
        '
        'Lbl_inf8
        '
        Me.Lbl_inf8.AutoSize = True
        Me.Lbl_inf8.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf8.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf8.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf8.Location = New System.Drawing.Point(830, 31)
        Me.Lbl_inf8.Name = "Lbl_inf8"
        Me.Lbl_inf8.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf8.TabIndex = 13
        Me.Lbl_inf8.Text = "1"
        '
        'Lbl_inf7
        '
        Me.Lbl_inf7.AutoSize = True
        Me.Lbl_inf7.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf7.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf7.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf7.Location = New System.Drawing.Point(689, 70)
        Me.Lbl_inf7.Name = "Lbl_inf7"
        Me.Lbl_inf7.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf7.TabIndex = 12
        Me.Lbl_inf7.Text = "0"
        '
        'Lbl_inf6
        '
        Me.Lbl_inf6.AutoSize = True
        Me.Lbl_inf6.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf6.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf6.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf6.Location = New System.Drawing.Point(607, 70)
        Me.Lbl_inf6.Name = "Lbl_inf6"
        Me.Lbl_inf6.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf6.TabIndex = 11
        Me.Lbl_inf6.Text = "0"
        '
        'Lbl_inf5
        '
        Me.Lbl_inf5.AutoSize = True
        Me.Lbl_inf5.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf5.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf5.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf5.Location = New System.Drawing.Point(519, 70)
        Me.Lbl_inf5.Name = "Lbl_inf5"
        Me.Lbl_inf5.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf5.TabIndex = 10
        Me.Lbl_inf5.Text = "3"
        '
        'Lbl_inf4
        '
        Me.Lbl_inf4.AutoSize = True
        Me.Lbl_inf4.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf4.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf4.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf4.Location = New System.Drawing.Point(419, 107)
        Me.Lbl_inf4.Name = "Lbl_inf4"
        Me.Lbl_inf4.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf4.TabIndex = 9
        Me.Lbl_inf4.Text = "2"
        '
        'Lbl_inf3
        '
        Me.Lbl_inf3.AutoSize = True
        Me.Lbl_inf3.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf3.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf3.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf3.Location = New System.Drawing.Point(316, 107)
        Me.Lbl_inf3.Name = "Lbl_inf3"
        Me.Lbl_inf3.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf3.TabIndex = 8
        Me.Lbl_inf3.Text = "2"
        '
        'Lbl_inf2
        '
        Me.Lbl_inf2.AutoSize = True
        Me.Lbl_inf2.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf2.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf2.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf2.Location = New System.Drawing.Point(213, 107)
        Me.Lbl_inf2.Name = "Lbl_inf2"
        Me.Lbl_inf2.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf2.TabIndex = 7
        Me.Lbl_inf2.Text = "5"
        '
        'Lbl_inf1
        '
        Me.Lbl_inf1.AutoSize = True
        Me.Lbl_inf1.BackColor = System.Drawing.Color.CadetBlue
        Me.Lbl_inf1.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.Lbl_inf1.ForeColor = System.Drawing.Color.White
        Me.Lbl_inf1.Location = New System.Drawing.Point(110, 107)
        Me.Lbl_inf1.Name = "Lbl_inf1"
        Me.Lbl_inf1.Size = New System.Drawing.Size(21, 23)
        Me.Lbl_inf1.TabIndex = 6
        Me.Lbl_inf1.Text = "5"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BackgroundImage = My.Resources.Resources.cartoon_farm
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_goTo2)
        Me.Controls.Add(Me.Lbl_coffee3)
        Me.Controls.Add(Me.Lbl_coffee2)
        Me.Controls.Add(Me.Lbl_coffee1)
        Me.Controls.Add(Me.Lbl_cash1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Btn_goTo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_inf8)
        Me.Controls.Add(Me.Lbl_inf7)
        Me.Controls.Add(Me.Lbl_inf6)
        Me.Controls.Add(Me.Lbl_inf5)
        Me.Controls.Add(Me.Lbl_inf4)
        Me.Controls.Add(Me.Lbl_inf3)
        Me.Controls.Add(Me.Lbl_inf2)
        Me.Controls.Add(Me.Lbl_inf1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Take Care The Civets!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_inf1 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf2 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf3 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf4 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf5 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf6 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf7 As civetFarm.lbl_inf
    Friend WithEvents Lbl_inf8 As civetFarm.lbl_inf
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_goTo1 As civetFarm.btn_goTo
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lbl_cash1 As civetFarm.lbl_cash
    Friend WithEvents Lbl_coffee1 As civetFarm.lbl_coffee
    Friend WithEvents Lbl_coffee2 As civetFarm.lbl_coffee
    Friend WithEvents Lbl_coffee3 As civetFarm.lbl_coffee
    Friend WithEvents Btn_goTo2 As civetFarm.btn_goTo
End Class
