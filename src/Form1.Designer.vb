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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Nobat = New System.Windows.Forms.Label()
        Me.x = New System.Windows.Forms.PictureBox()
        Me.o = New System.Windows.Forms.PictureBox()
        Me.m1 = New System.Windows.Forms.PictureBox()
        Me.m2 = New System.Windows.Forms.PictureBox()
        Me.m3 = New System.Windows.Forms.PictureBox()
        Me.m4 = New System.Windows.Forms.PictureBox()
        Me.m5 = New System.Windows.Forms.PictureBox()
        Me.m6 = New System.Windows.Forms.PictureBox()
        Me.m7 = New System.Windows.Forms.PictureBox()
        Me.m8 = New System.Windows.Forms.PictureBox()
        Me.m9 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'm1
        '
        Me.m1.Location = New System.Drawing.Point(56, 50)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(52, 50)
        Me.m1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m1.TabIndex = 28
        Me.m1.TabStop = False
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
        'm3
        '
        Me.m3.Location = New System.Drawing.Point(228, 50)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(52, 50)
        Me.m3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m3.TabIndex = 31
        Me.m3.TabStop = False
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
        'm5
        '
        Me.m5.Location = New System.Drawing.Point(143, 143)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(52, 50)
        Me.m5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m5.TabIndex = 24
        Me.m5.TabStop = False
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
        'm7
        '
        Me.m7.Location = New System.Drawing.Point(56, 231)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(52, 50)
        Me.m7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.m7.TabIndex = 27
        Me.m7.TabStop = False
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
        'm9
        '
        Me.m9.Location = New System.Drawing.Point(228, 231)
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(52, 50)
        Me.m9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.m9.TabIndex = 30
        Me.m9.TabStop = False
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
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 465)
        Me.ControlBox = False
        Me.Controls.Add(Me.Nobat)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.o)
        Me.Controls.Add(Me.m1)
        Me.Controls.Add(Me.m2)
        Me.Controls.Add(Me.m3)
        Me.Controls.Add(Me.m4)
        Me.Controls.Add(Me.m5)
        Me.Controls.Add(Me.m6)
        Me.Controls.Add(Me.m7)
        Me.Controls.Add(Me.m8)
        Me.Controls.Add(Me.m9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                             بازی دوز"
        CType(Me.x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Nobat As System.Windows.Forms.Label
    Friend WithEvents x As System.Windows.Forms.PictureBox
    Friend WithEvents o As System.Windows.Forms.PictureBox
    Friend WithEvents m1 As System.Windows.Forms.PictureBox
    Friend WithEvents m2 As System.Windows.Forms.PictureBox
    Friend WithEvents m3 As System.Windows.Forms.PictureBox
    Friend WithEvents m4 As System.Windows.Forms.PictureBox
    Friend WithEvents m5 As System.Windows.Forms.PictureBox
    Friend WithEvents m6 As System.Windows.Forms.PictureBox
    Friend WithEvents m7 As System.Windows.Forms.PictureBox
    Friend WithEvents m8 As System.Windows.Forms.PictureBox
    Friend WithEvents m9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
