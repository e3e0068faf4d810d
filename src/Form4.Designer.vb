<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Shop7 = New civetFarm.shop()
        Me.Shop6 = New civetFarm.shop()
        Me.Shop5 = New civetFarm.shop()
        Me.Btn_goTo1 = New civetFarm.btn_goTo()
        Me.Shop4 = New civetFarm.shop()
        Me.Shop3 = New civetFarm.shop()
        Me.Shop2 = New civetFarm.shop()
        Me.Shop1 = New civetFarm.shop()
        Me.Cart1 = New civetFarm.cart()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Button_Close_01
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(700, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 50)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Shop7
        '
        Me.Shop7.BackColor = System.Drawing.Color.Transparent
        Me.Shop7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop7.Location = New System.Drawing.Point(198, 514)
        Me.Shop7.Name = "Shop7"
        Me.Shop7.Size = New System.Drawing.Size(134, 142)
        Me.Shop7.TabIndex = 9
        '
        'Shop6
        '
        Me.Shop6.BackColor = System.Drawing.Color.Transparent
        Me.Shop6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop6.Location = New System.Drawing.Point(37, 514)
        Me.Shop6.Name = "Shop6"
        Me.Shop6.Size = New System.Drawing.Size(134, 142)
        Me.Shop6.TabIndex = 8
        '
        'Shop5
        '
        Me.Shop5.BackColor = System.Drawing.Color.Transparent
        Me.Shop5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop5.Location = New System.Drawing.Point(347, 514)
        Me.Shop5.Name = "Shop5"
        Me.Shop5.Size = New System.Drawing.Size(134, 142)
        Me.Shop5.TabIndex = 7
        '
        'Btn_goTo1
        '
        Me.Btn_goTo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_goTo1.Location = New System.Drawing.Point(730, 554)
        Me.Btn_goTo1.Name = "Btn_goTo1"
        Me.Btn_goTo1.Size = New System.Drawing.Size(200, 90)
        Me.Btn_goTo1.TabIndex = 4
        Me.Btn_goTo1.TabStop = False
        '
        'Shop4
        '
        Me.Shop4.BackColor = System.Drawing.Color.Transparent
        Me.Shop4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop4.Location = New System.Drawing.Point(770, 322)
        Me.Shop4.Name = "Shop4"
        Me.Shop4.Size = New System.Drawing.Size(130, 142)
        Me.Shop4.TabIndex = 3
        '
        'Shop3
        '
        Me.Shop3.BackColor = System.Drawing.Color.Transparent
        Me.Shop3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop3.Location = New System.Drawing.Point(563, 92)
        Me.Shop3.Name = "Shop3"
        Me.Shop3.Size = New System.Drawing.Size(131, 142)
        Me.Shop3.TabIndex = 2
        '
        'Shop2
        '
        Me.Shop2.BackColor = System.Drawing.Color.Transparent
        Me.Shop2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop2.Location = New System.Drawing.Point(560, 322)
        Me.Shop2.Name = "Shop2"
        Me.Shop2.Size = New System.Drawing.Size(134, 142)
        Me.Shop2.TabIndex = 1
        '
        'Shop1
        '
        Me.Shop1.BackColor = System.Drawing.Color.Transparent
        Me.Shop1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Shop1.Location = New System.Drawing.Point(770, 92)
        Me.Shop1.Name = "Shop1"
        Me.Shop1.Size = New System.Drawing.Size(142, 142)
        Me.Shop1.TabIndex = 0
        '
        'Cart1
        '
        Me.Cart1.BackColor = System.Drawing.Color.Transparent
        Me.Cart1.Location = New System.Drawing.Point(27, 127)
        Me.Cart1.Name = "Cart1"
        Me.Cart1.Size = New System.Drawing.Size(254, 394)
        Me.Cart1.TabIndex = 33
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg_sketch_0111
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.ControlBox = False
        Me.Controls.Add(Me.Cart1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Shop7)
        Me.Controls.Add(Me.Shop6)
        Me.Controls.Add(Me.Shop5)
        Me.Controls.Add(Me.Btn_goTo1)
        Me.Controls.Add(Me.Shop4)
        Me.Controls.Add(Me.Shop3)
        Me.Controls.Add(Me.Shop2)
        Me.Controls.Add(Me.Shop1)
        Me.DoubleBuffered = True
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Take Care The Civets!"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_goTo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Shop1 As civetFarm.shop
    Friend WithEvents Shop2 As civetFarm.shop
    Friend WithEvents Shop3 As civetFarm.shop
    Friend WithEvents Shop4 As civetFarm.shop
    Friend WithEvents Btn_goTo1 As civetFarm.btn_goTo
    Friend WithEvents Shop5 As civetFarm.shop
    Friend WithEvents Shop6 As civetFarm.shop
    Friend WithEvents Shop7 As civetFarm.shop
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Cart1 As civetFarm.cart
End Class
