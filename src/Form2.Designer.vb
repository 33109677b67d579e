<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Nobat = New System.Windows.Forms.Label()
        Me.x = New System.Windows.Forms.PictureBox()
        Me.o = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m6 = New System.Windows.Forms.PictureBox()
        Me.m3 = New System.Windows.Forms.PictureBox()
        Me.m9 = New System.Windows.Forms.PictureBox()
        Me.m4 = New System.Windows.Forms.PictureBox()
        Me.m1 = New System.Windows.Forms.PictureBox()
        Me.m7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.m5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.m2 = New System.Windows.Forms.PictureBox()
        Me.m8 = New System.Windows.Forms.PictureBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Isnothing = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Bakht = New System.Windows.Forms.Label()
        Me.Bord = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tasavi = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Isnothing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Nobat
        '
        Me.Nobat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nobat.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Nobat.Location = New System.Drawing.Point(56, 390)
        Me.Nobat.Name = "Nobat"
        Me.Nobat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Nobat.Size = New System.Drawing.Size(224, 25)
        Me.Nobat.TabIndex = 39
        Me.Nobat.Text = "نوبت x"
        Me.Nobat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'x
        '
        Me.x.Image = CType(resources.GetObject("x.Image"), System.Drawing.Image)
        Me.x.Location = New System.Drawing.Point(286, 231)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(52, 50)
        Me.x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.x.TabIndex = 38
        Me.x.TabStop = False
        Me.x.Visible = False
        '
        'o
        '
        Me.o.Image = CType(resources.GetObject("o.Image"), System.Drawing.Image)
        Me.o.Location = New System.Drawing.Point(286, 231)
        Me.o.Name = "o"
        Me.o.Size = New System.Drawing.Size(52, 50)
        Me.o.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.o.TabIndex = 37
        Me.o.TabStop = False
        Me.o.Visible = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(189, 290)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 54)
        Me.Label4.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(115, 290)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 54)
        Me.Label3.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 54)
        Me.Label2.TabIndex = 34
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 54)
        Me.Label1.TabIndex = 33
        '
        'm6
        '
        Me.m6.Location = New System.Drawing.Point(228, 143)
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(52, 50)
        Me.m6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m6.TabIndex = 32
        Me.m6.TabStop = False
        '
        'm3
        '
        Me.m3.Location = New System.Drawing.Point(228, 50)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(52, 50)
        Me.m3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m3.TabIndex = 31
        Me.m3.TabStop = False
        '
        'm9
        '
        Me.m9.Location = New System.Drawing.Point(228, 231)
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(52, 50)
        Me.m9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.m9.TabIndex = 30
        Me.m9.TabStop = False
        '
        'm4
        '
        Me.m4.Location = New System.Drawing.Point(56, 143)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(52, 50)
        Me.m4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m4.TabIndex = 29
        Me.m4.TabStop = False
        '
        'm1
        '
        Me.m1.Location = New System.Drawing.Point(56, 50)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(52, 50)
        Me.m1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m1.TabIndex = 28
        Me.m1.TabStop = False
        '
        'm7
        '
        Me.m7.Location = New System.Drawing.Point(56, 231)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(52, 50)
        Me.m7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.m7.TabIndex = 27
        Me.m7.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(26, 208)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(270, 17)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 26
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(26, 111)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(270, 17)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 25
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'm5
        '
        Me.m5.Location = New System.Drawing.Point(143, 143)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(52, 50)
        Me.m5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m5.TabIndex = 24
        Me.m5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(203, 36)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(15, 270)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'm2
        '
        Me.m2.Location = New System.Drawing.Point(143, 50)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(52, 50)
        Me.m2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m2.TabIndex = 21
        Me.m2.TabStop = False
        '
        'm8
        '
        Me.m8.Location = New System.Drawing.Point(143, 231)
        Me.m8.Name = "m8"
        Me.m8.Size = New System.Drawing.Size(52, 50)
        Me.m8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.m8.TabIndex = 20
        Me.m8.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(41, 95)
        Me.ListBox1.TabIndex = 40
        Me.ListBox1.Visible = False
        '
        'Isnothing
        '
        Me.Isnothing.Location = New System.Drawing.Point(228, 294)
        Me.Isnothing.Name = "Isnothing"
        Me.Isnothing.Size = New System.Drawing.Size(52, 50)
        Me.Isnothing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Isnothing.TabIndex = 41
        Me.Isnothing.TabStop = False
        Me.Isnothing.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(254, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "از نو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(205, 401)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Mosavi"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(12, 430)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "خروج"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(133, 430)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "... درباره"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(118, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 270)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(50, 42)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(253, 253)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 47
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Label5.Location = New System.Drawing.Point(278, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(56, 25)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "برد : "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Label6.Location = New System.Drawing.Point(26, 344)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(72, 25)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "باخت‌ :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bakht
        '
        Me.Bakht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bakht.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Bakht.ForeColor = System.Drawing.Color.Red
        Me.Bakht.Location = New System.Drawing.Point(4, 344)
        Me.Bakht.Name = "Bakht"
        Me.Bakht.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Bakht.Size = New System.Drawing.Size(41, 25)
        Me.Bakht.TabIndex = 50
        Me.Bakht.Text = "0"
        Me.Bakht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bord
        '
        Me.Bord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bord.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Bord.ForeColor = System.Drawing.Color.Green
        Me.Bord.Location = New System.Drawing.Point(254, 344)
        Me.Bord.Name = "Bord"
        Me.Bord.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Bord.Size = New System.Drawing.Size(36, 25)
        Me.Bord.TabIndex = 51
        Me.Bord.Text = "0"
        Me.Bord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Label7.Location = New System.Drawing.Point(165, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(64, 25)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "تساوی :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tasavi
        '
        Me.Tasavi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tasavi.Font = New System.Drawing.Font("B Farnaz", 12.25!)
        Me.Tasavi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tasavi.Location = New System.Drawing.Point(118, 344)
        Me.Tasavi.Name = "Tasavi"
        Me.Tasavi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tasavi.Size = New System.Drawing.Size(41, 25)
        Me.Tasavi.TabIndex = 53
        Me.Tasavi.Text = "0"
        Me.Tasavi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 465)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tasavi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Bord)
        Me.Controls.Add(Me.Bakht)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Isnothing)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Nobat)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.o)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m6)
        Me.Controls.Add(Me.m3)
        Me.Controls.Add(Me.m9)
        Me.Controls.Add(Me.m4)
        Me.Controls.Add(Me.m1)
        Me.Controls.Add(Me.m7)
        Me.Controls.Add(Me.m5)
        Me.Controls.Add(Me.m2)
        Me.Controls.Add(Me.m8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                             بازی دوز"
        CType(Me.x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Isnothing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Nobat As System.Windows.Forms.Label
    Friend WithEvents x As System.Windows.Forms.PictureBox
    Friend WithEvents o As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m6 As System.Windows.Forms.PictureBox
    Friend WithEvents m3 As System.Windows.Forms.PictureBox
    Friend WithEvents m9 As System.Windows.Forms.PictureBox
    Friend WithEvents m4 As System.Windows.Forms.PictureBox
    Friend WithEvents m1 As System.Windows.Forms.PictureBox
    Friend WithEvents m7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents m5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents m2 As System.Windows.Forms.PictureBox
    Friend WithEvents m8 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Isnothing As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Bakht As System.Windows.Forms.Label
    Friend WithEvents Bord As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tasavi As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
