<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quarilor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quarilor))
        Me.Red = New System.Windows.Forms.ProgressBar()
        Me.Blue = New System.Windows.Forms.ProgressBar()
        Me.Green = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Money = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Person = New System.Windows.Forms.PictureBox()
        Me.LHeart = New System.Windows.Forms.Label()
        Me.LShield = New System.Windows.Forms.Label()
        Me.LSword = New System.Windows.Forms.Label()
        Me.XP = New System.Windows.Forms.ProgressBar()
        Me.Lvl = New System.Windows.Forms.Label()
        Me.Level = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Person, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Red
        '
        Me.Red.Location = New System.Drawing.Point(150, 220)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(270, 45)
        Me.Red.Step = 100
        Me.Red.TabIndex = 0
        Me.Red.Value = 100
        '
        'Blue
        '
        Me.Blue.Location = New System.Drawing.Point(150, 322)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(270, 45)
        Me.Blue.TabIndex = 1
        Me.Blue.Value = 5
        '
        'Green
        '
        Me.Green.Location = New System.Drawing.Point(150, 271)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(270, 45)
        Me.Green.TabIndex = 2
        Me.Green.Value = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MV Boli", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(260, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Money:"
        '
        'Money
        '
        Me.Money.Enabled = False
        Me.Money.Location = New System.Drawing.Point(318, 12)
        Me.Money.Name = "Money"
        Me.Money.Size = New System.Drawing.Size(75, 20)
        Me.Money.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MV Boli", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(399, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Fh."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MV Boli", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(283, 117)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 68)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Quarilor"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.WindowsApplication1.My.Resources.Resources.Tumblr_static_heart
        Me.PictureBox4.Location = New System.Drawing.Point(82, 215)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.WindowsApplication1.My.Resources.Resources.cc9ed077aed46f5
        Me.PictureBox3.Location = New System.Drawing.Point(82, 266)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources._283b32866d73dbb
        Me.PictureBox2.Location = New System.Drawing.Point(82, 317)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Person
        '
        Me.Person.Image = Global.WindowsApplication1.My.Resources.Resources.C7GY
        Me.Person.Location = New System.Drawing.Point(12, 12)
        Me.Person.Name = "Person"
        Me.Person.Size = New System.Drawing.Size(232, 173)
        Me.Person.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Person.TabIndex = 3
        Me.Person.TabStop = False
        '
        'LHeart
        '
        Me.LHeart.AutoSize = True
        Me.LHeart.Font = New System.Drawing.Font("MV Boli", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LHeart.ForeColor = System.Drawing.Color.White
        Me.LHeart.Location = New System.Drawing.Point(15, 220)
        Me.LHeart.Name = "LHeart"
        Me.LHeart.Size = New System.Drawing.Size(61, 17)
        Me.LHeart.TabIndex = 11
        Me.LHeart.Text = "100/100"
        '
        'LShield
        '
        Me.LShield.AutoSize = True
        Me.LShield.Font = New System.Drawing.Font("MV Boli", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LShield.ForeColor = System.Drawing.Color.White
        Me.LShield.Location = New System.Drawing.Point(26, 271)
        Me.LShield.Name = "LShield"
        Me.LShield.Size = New System.Drawing.Size(47, 17)
        Me.LShield.TabIndex = 12
        Me.LShield.Text = "5/100"
        '
        'LSword
        '
        Me.LSword.AutoSize = True
        Me.LSword.Font = New System.Drawing.Font("MV Boli", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSword.ForeColor = System.Drawing.Color.White
        Me.LSword.Location = New System.Drawing.Point(26, 322)
        Me.LSword.Name = "LSword"
        Me.LSword.Size = New System.Drawing.Size(47, 17)
        Me.LSword.TabIndex = 13
        Me.LSword.Text = "5/100"
        '
        'XP
        '
        Me.XP.Location = New System.Drawing.Point(12, 186)
        Me.XP.Name = "XP"
        Me.XP.Size = New System.Drawing.Size(232, 23)
        Me.XP.TabIndex = 14
        '
        'Lvl
        '
        Me.Lvl.AutoSize = True
        Me.Lvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lvl.ForeColor = System.Drawing.Color.White
        Me.Lvl.Location = New System.Drawing.Point(263, 58)
        Me.Lvl.Name = "Lvl"
        Me.Lvl.Size = New System.Drawing.Size(54, 20)
        Me.Lvl.TabIndex = 15
        Me.Lvl.Text = "Level :"
        '
        'Level
        '
        Me.Level.Enabled = False
        Me.Level.Location = New System.Drawing.Point(318, 56)
        Me.Level.Name = "Level"
        Me.Level.Size = New System.Drawing.Size(75, 20)
        Me.Level.TabIndex = 16
        '
        'Quarilor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(432, 379)
        Me.Controls.Add(Me.Level)
        Me.Controls.Add(Me.Lvl)
        Me.Controls.Add(Me.XP)
        Me.Controls.Add(Me.LSword)
        Me.Controls.Add(Me.LShield)
        Me.Controls.Add(Me.LHeart)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Money)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Person)
        Me.Controls.Add(Me.Green)
        Me.Controls.Add(Me.Blue)
        Me.Controls.Add(Me.Red)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quarilor"
        Me.Text = "Quarilor"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Person, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Red As System.Windows.Forms.ProgressBar
    Friend WithEvents Blue As System.Windows.Forms.ProgressBar
    Friend WithEvents Green As System.Windows.Forms.ProgressBar
    Friend WithEvents Person As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Money As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LHeart As Label
    Friend WithEvents LShield As Label
    Friend WithEvents LSword As Label
    Friend WithEvents XP As ProgressBar
    Friend WithEvents Lvl As Label
    Friend WithEvents Level As TextBox
End Class
