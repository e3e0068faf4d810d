<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Btn_goTo4 = New civetFarm.btn_goTo()
        Me.Btn_goTo3 = New civetFarm.btn_goTo()
        Me.LblName1 = New civetFarm.lblName()
        Me.Btn_goTo2 = New civetFarm.btn_goTo()
        Me.Btn_goTo1 = New civetFarm.btn_goTo()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 70.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Indigo
        Me.Label1.Location = New System.Drawing.Point(85, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(637, 122)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "The Civets !"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Lucida Handwriting", 70.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Indigo
        Me.Label4.Location = New System.Drawing.Point(85, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(583, 122)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Take Care"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Lucida Handwriting", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Indigo
        Me.Label5.Location = New System.Drawing.Point(191, 422)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 36)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Hai,"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = Global.civetFarm.My.Resources.Resources.Button_Close_01
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(923, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 50)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Btn_goTo4
        '
        Me.Btn_goTo4.BackgroundImage = Global.civetFarm.My.Resources.Resources.highscore
        Me.Btn_goTo4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo4.Location = New System.Drawing.Point(707, 495)
        Me.Btn_goTo4.Name = "Btn_goTo4"
        Me.Btn_goTo4.Size = New System.Drawing.Size(153, 66)
        Me.Btn_goTo4.TabIndex = 35
        Me.Btn_goTo4.TabStop = False
        '
        'Btn_goTo3
        '
        Me.Btn_goTo3.BackgroundImage = Global.civetFarm.My.Resources.Resources.CREDIT
        Me.Btn_goTo3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo3.Location = New System.Drawing.Point(111, 495)
        Me.Btn_goTo3.Name = "Btn_goTo3"
        Me.Btn_goTo3.Size = New System.Drawing.Size(153, 66)
        Me.Btn_goTo3.TabIndex = 34
        Me.Btn_goTo3.TabStop = False
        '
        'LblName1
        '
        Me.LblName1.AutoSize = True
        Me.LblName1.BackColor = System.Drawing.Color.White
        Me.LblName1.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.LblName1.ForeColor = System.Drawing.Color.Indigo
        Me.LblName1.Location = New System.Drawing.Point(269, 423)
        Me.LblName1.Name = "LblName1"
        Me.LblName1.Size = New System.Drawing.Size(0, 32)
        Me.LblName1.TabIndex = 24
        '
        'Btn_goTo2
        '
        Me.Btn_goTo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo2.Location = New System.Drawing.Point(500, 495)
        Me.Btn_goTo2.Name = "Btn_goTo2"
        Me.Btn_goTo2.Size = New System.Drawing.Size(153, 66)
        Me.Btn_goTo2.TabIndex = 23
        Me.Btn_goTo2.TabStop = False
        '
        'Btn_goTo1
        '
        Me.Btn_goTo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo1.Location = New System.Drawing.Point(305, 495)
        Me.Btn_goTo1.Name = "Btn_goTo1"
        Me.Btn_goTo1.Size = New System.Drawing.Size(153, 66)
        Me.Btn_goTo1.TabIndex = 22
        Me.Btn_goTo1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.civetFarm.My.Resources.Resources.credits
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(223, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(609, 659)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BackgroundImage = Global.civetFarm.My.Resources.Resources.Button_Close_01
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(765, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 50)
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.civetFarm.My.Resources.Resources._1024_896_MorningFarmBackground
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Btn_goTo4)
        Me.Controls.Add(Me.Btn_goTo3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LblName1)
        Me.Controls.Add(Me.Btn_goTo2)
        Me.Controls.Add(Me.Btn_goTo1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Take Care The Civets!"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_goTo1 As civetFarm.btn_goTo
    Friend WithEvents Btn_goTo2 As civetFarm.btn_goTo
    Friend WithEvents LblName1 As civetFarm.lblName
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_goTo3 As civetFarm.btn_goTo
    Friend WithEvents Btn_goTo4 As civetFarm.btn_goTo
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

End Class
