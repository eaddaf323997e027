<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class H_S_2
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
        Me.components = New System.ComponentModel.Container()
        Me.a19 = New System.Windows.Forms.Button()
        Me.a12 = New System.Windows.Forms.Button()
        Me.a21 = New System.Windows.Forms.Button()
        Me.a25 = New System.Windows.Forms.Button()
        Me.a17 = New System.Windows.Forms.Button()
        Me.a30 = New System.Windows.Forms.Button()
        Me.a27 = New System.Windows.Forms.Button()
        Me.a22 = New System.Windows.Forms.Button()
        Me.a29 = New System.Windows.Forms.Button()
        Me.a23 = New System.Windows.Forms.Button()
        Me.A14 = New System.Windows.Forms.Button()
        Me.a11 = New System.Windows.Forms.Button()
        Me.a16 = New System.Windows.Forms.Button()
        Me.a28 = New System.Windows.Forms.Button()
        Me.a20 = New System.Windows.Forms.Button()
        Me.a24 = New System.Windows.Forms.Button()
        Me.a18 = New System.Windows.Forms.Button()
        Me.a26 = New System.Windows.Forms.Button()
        Me.A13 = New System.Windows.Forms.Button()
        Me.a15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'a19
        '
        Me.a19.BackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a19.FlatAppearance.BorderSize = 0
        Me.a19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a19.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a19.Location = New System.Drawing.Point(162, 70)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(53, 65)
        Me.a19.TabIndex = 49
        Me.a19.TabStop = False
        Me.a19.UseVisualStyleBackColor = False
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a12.FlatAppearance.BorderSize = 0
        Me.a12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a12.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a12.Location = New System.Drawing.Point(163, -9)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(53, 76)
        Me.a12.TabIndex = 50
        Me.a12.TabStop = False
        Me.a12.UseVisualStyleBackColor = False
        '
        'a21
        '
        Me.a21.BackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a21.FlatAppearance.BorderSize = 0
        Me.a21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a21.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a21.Location = New System.Drawing.Point(216, 136)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(63, 65)
        Me.a21.TabIndex = 48
        Me.a21.TabStop = False
        Me.a21.UseVisualStyleBackColor = False
        '
        'a25
        '
        Me.a25.BackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a25.FlatAppearance.BorderSize = 0
        Me.a25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a25.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a25.Location = New System.Drawing.Point(-7, 137)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(63, 65)
        Me.a25.TabIndex = 46
        Me.a25.TabStop = False
        Me.a25.UseVisualStyleBackColor = False
        '
        'a17
        '
        Me.a17.BackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a17.FlatAppearance.BorderSize = 0
        Me.a17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a17.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a17.Location = New System.Drawing.Point(56, 70)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(53, 65)
        Me.a17.TabIndex = 47
        Me.a17.TabStop = False
        Me.a17.UseVisualStyleBackColor = False
        '
        'a30
        '
        Me.a30.BackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a30.FlatAppearance.BorderSize = 0
        Me.a30.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a30.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a30.Location = New System.Drawing.Point(216, 204)
        Me.a30.Name = "a30"
        Me.a30.Size = New System.Drawing.Size(63, 75)
        Me.a30.TabIndex = 51
        Me.a30.TabStop = False
        Me.a30.UseVisualStyleBackColor = False
        '
        'a27
        '
        Me.a27.BackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a27.FlatAppearance.BorderSize = 0
        Me.a27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a27.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a27.Location = New System.Drawing.Point(56, 204)
        Me.a27.Name = "a27"
        Me.a27.Size = New System.Drawing.Size(53, 75)
        Me.a27.TabIndex = 55
        Me.a27.TabStop = False
        Me.a27.UseVisualStyleBackColor = False
        '
        'a22
        '
        Me.a22.BackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a22.FlatAppearance.BorderSize = 0
        Me.a22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a22.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a22.Location = New System.Drawing.Point(163, 137)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(53, 65)
        Me.a22.TabIndex = 56
        Me.a22.TabStop = False
        Me.a22.UseVisualStyleBackColor = False
        '
        'a29
        '
        Me.a29.BackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a29.FlatAppearance.BorderSize = 0
        Me.a29.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a29.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a29.Location = New System.Drawing.Point(163, 204)
        Me.a29.Name = "a29"
        Me.a29.Size = New System.Drawing.Size(53, 75)
        Me.a29.TabIndex = 54
        Me.a29.TabStop = False
        Me.a29.UseVisualStyleBackColor = False
        '
        'a23
        '
        Me.a23.BackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a23.FlatAppearance.BorderSize = 0
        Me.a23.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a23.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a23.Location = New System.Drawing.Point(110, 137)
        Me.a23.Name = "a23"
        Me.a23.Size = New System.Drawing.Size(53, 65)
        Me.a23.TabIndex = 53
        Me.a23.TabStop = False
        Me.a23.UseVisualStyleBackColor = False
        '
        'A14
        '
        Me.A14.BackColor = System.Drawing.Color.Transparent
        Me.A14.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.A14.FlatAppearance.BorderSize = 0
        Me.A14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.A14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.A14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.A14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A14.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A14.Location = New System.Drawing.Point(56, -9)
        Me.A14.Name = "A14"
        Me.A14.Size = New System.Drawing.Size(53, 76)
        Me.A14.TabIndex = 52
        Me.A14.TabStop = False
        Me.A14.UseVisualStyleBackColor = False
        '
        'a11
        '
        Me.a11.BackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a11.FlatAppearance.BorderSize = 0
        Me.a11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a11.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a11.Location = New System.Drawing.Point(216, -9)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(63, 76)
        Me.a11.TabIndex = 39
        Me.a11.TabStop = False
        Me.a11.UseVisualStyleBackColor = False
        '
        'a16
        '
        Me.a16.BackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a16.FlatAppearance.BorderSize = 0
        Me.a16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a16.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a16.Location = New System.Drawing.Point(-7, 70)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(62, 65)
        Me.a16.TabIndex = 40
        Me.a16.TabStop = False
        Me.a16.UseVisualStyleBackColor = False
        '
        'a28
        '
        Me.a28.BackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a28.FlatAppearance.BorderSize = 0
        Me.a28.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a28.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a28.Location = New System.Drawing.Point(110, 205)
        Me.a28.Name = "a28"
        Me.a28.Size = New System.Drawing.Size(53, 74)
        Me.a28.TabIndex = 37
        Me.a28.TabStop = False
        Me.a28.UseVisualStyleBackColor = False
        '
        'a20
        '
        Me.a20.BackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a20.FlatAppearance.BorderSize = 0
        Me.a20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a20.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a20.Location = New System.Drawing.Point(216, 70)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(63, 65)
        Me.a20.TabIndex = 38
        Me.a20.TabStop = False
        Me.a20.UseVisualStyleBackColor = False
        '
        'a24
        '
        Me.a24.BackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a24.FlatAppearance.BorderSize = 0
        Me.a24.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a24.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a24.Location = New System.Drawing.Point(56, 137)
        Me.a24.Name = "a24"
        Me.a24.Size = New System.Drawing.Size(53, 65)
        Me.a24.TabIndex = 41
        Me.a24.TabStop = False
        Me.a24.UseVisualStyleBackColor = False
        '
        'a18
        '
        Me.a18.BackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a18.FlatAppearance.BorderSize = 0
        Me.a18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a18.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a18.Location = New System.Drawing.Point(110, 70)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(53, 65)
        Me.a18.TabIndex = 44
        Me.a18.TabStop = False
        Me.a18.UseVisualStyleBackColor = False
        '
        'a26
        '
        Me.a26.BackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a26.FlatAppearance.BorderSize = 0
        Me.a26.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a26.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a26.Location = New System.Drawing.Point(-7, 205)
        Me.a26.Name = "a26"
        Me.a26.Size = New System.Drawing.Size(62, 74)
        Me.a26.TabIndex = 45
        Me.a26.TabStop = False
        Me.a26.UseVisualStyleBackColor = False
        '
        'A13
        '
        Me.A13.BackColor = System.Drawing.Color.Transparent
        Me.A13.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.A13.FlatAppearance.BorderSize = 0
        Me.A13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.A13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.A13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.A13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A13.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A13.Location = New System.Drawing.Point(110, -9)
        Me.A13.Name = "A13"
        Me.A13.Size = New System.Drawing.Size(53, 76)
        Me.A13.TabIndex = 42
        Me.A13.TabStop = False
        Me.A13.UseVisualStyleBackColor = False
        '
        'a15
        '
        Me.a15.BackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a15.FlatAppearance.BorderSize = 0
        Me.a15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a15.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a15.Location = New System.Drawing.Point(-7, -9)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(62, 75)
        Me.a15.TabIndex = 43
        Me.a15.TabStop = False
        Me.a15.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(342, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(10, 10)
        Me.Button1.TabIndex = 57
        Me.Button1.TabStop = False
        Me.Button1.Text = "&X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'H_S_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.Hanumaan_Jyotish.My.Resources.Resources.H_S__2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(272, 272)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.a19)
        Me.Controls.Add(Me.a12)
        Me.Controls.Add(Me.a21)
        Me.Controls.Add(Me.a25)
        Me.Controls.Add(Me.a17)
        Me.Controls.Add(Me.a30)
        Me.Controls.Add(Me.a27)
        Me.Controls.Add(Me.a22)
        Me.Controls.Add(Me.a29)
        Me.Controls.Add(Me.a23)
        Me.Controls.Add(Me.A14)
        Me.Controls.Add(Me.a11)
        Me.Controls.Add(Me.a16)
        Me.Controls.Add(Me.a28)
        Me.Controls.Add(Me.a20)
        Me.Controls.Add(Me.a24)
        Me.Controls.Add(Me.a18)
        Me.Controls.Add(Me.a26)
        Me.Controls.Add(Me.A13)
        Me.Controls.Add(Me.a15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "H_S_2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "H_S_2"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents a19 As System.Windows.Forms.Button
    Friend WithEvents a12 As System.Windows.Forms.Button
    Friend WithEvents a21 As System.Windows.Forms.Button
    Friend WithEvents a25 As System.Windows.Forms.Button
    Friend WithEvents a17 As System.Windows.Forms.Button
    Friend WithEvents a30 As System.Windows.Forms.Button
    Friend WithEvents a27 As System.Windows.Forms.Button
    Friend WithEvents a22 As System.Windows.Forms.Button
    Friend WithEvents a29 As System.Windows.Forms.Button
    Friend WithEvents a23 As System.Windows.Forms.Button
    Friend WithEvents A14 As System.Windows.Forms.Button
    Friend WithEvents a11 As System.Windows.Forms.Button
    Friend WithEvents a16 As System.Windows.Forms.Button
    Friend WithEvents a28 As System.Windows.Forms.Button
    Friend WithEvents a20 As System.Windows.Forms.Button
    Friend WithEvents a24 As System.Windows.Forms.Button
    Friend WithEvents a18 As System.Windows.Forms.Button
    Friend WithEvents a26 As System.Windows.Forms.Button
    Friend WithEvents A13 As System.Windows.Forms.Button
    Friend WithEvents a15 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
