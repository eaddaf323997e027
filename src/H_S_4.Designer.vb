<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class H_S_4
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
        Me.components = New System.ComponentModel.Container
        Me.a1 = New System.Windows.Forms.Button
        Me.a4 = New System.Windows.Forms.Button
        Me.a8 = New System.Windows.Forms.Button
        Me.a7 = New System.Windows.Forms.Button
        Me.a6 = New System.Windows.Forms.Button
        Me.a9 = New System.Windows.Forms.Button
        Me.a5 = New System.Windows.Forms.Button
        Me.a3 = New System.Windows.Forms.Button
        Me.a2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a1.FlatAppearance.BorderSize = 0
        Me.a1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a1.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.Location = New System.Drawing.Point(181, 92)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(98, 88)
        Me.a1.TabIndex = 49
        Me.a1.TabStop = False
        Me.a1.UseVisualStyleBackColor = False
        '
        'a4
        '
        Me.a4.BackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a4.FlatAppearance.BorderSize = 0
        Me.a4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a4.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a4.Location = New System.Drawing.Point(-6, 183)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(98, 96)
        Me.a4.TabIndex = 50
        Me.a4.TabStop = False
        Me.a4.UseVisualStyleBackColor = False
        '
        'a8
        '
        Me.a8.BackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a8.FlatAppearance.BorderSize = 0
        Me.a8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a8.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a8.Location = New System.Drawing.Point(181, 181)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(98, 98)
        Me.a8.TabIndex = 47
        Me.a8.TabStop = False
        Me.a8.UseVisualStyleBackColor = False
        '
        'a7
        '
        Me.a7.BackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a7.FlatAppearance.BorderSize = 0
        Me.a7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a7.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a7.Location = New System.Drawing.Point(92, -5)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(88, 96)
        Me.a7.TabIndex = 52
        Me.a7.TabStop = False
        Me.a7.UseVisualStyleBackColor = False
        '
        'a6
        '
        Me.a6.BackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a6.FlatAppearance.BorderSize = 0
        Me.a6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a6.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a6.Location = New System.Drawing.Point(181, -5)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(98, 96)
        Me.a6.TabIndex = 39
        Me.a6.TabStop = False
        Me.a6.UseVisualStyleBackColor = False
        '
        'a9
        '
        Me.a9.BackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a9.FlatAppearance.BorderSize = 0
        Me.a9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a9.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a9.Location = New System.Drawing.Point(-6, 92)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(97, 88)
        Me.a9.TabIndex = 40
        Me.a9.TabStop = False
        Me.a9.UseVisualStyleBackColor = False
        '
        'a5
        '
        Me.a5.BackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a5.FlatAppearance.BorderSize = 0
        Me.a5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a5.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a5.Location = New System.Drawing.Point(91, 93)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(88, 88)
        Me.a5.TabIndex = 44
        Me.a5.TabStop = False
        Me.a5.UseVisualStyleBackColor = False
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a3.FlatAppearance.BorderSize = 0
        Me.a3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a3.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a3.Location = New System.Drawing.Point(91, 182)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(88, 97)
        Me.a3.TabIndex = 42
        Me.a3.TabStop = False
        Me.a3.UseVisualStyleBackColor = False
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.BorderColor = System.Drawing.Color.SandyBrown
        Me.a2.FlatAppearance.BorderSize = 0
        Me.a2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a2.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.Location = New System.Drawing.Point(-6, -5)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(97, 96)
        Me.a2.TabIndex = 43
        Me.a2.TabStop = False
        Me.a2.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(356, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(11, 10)
        Me.Button1.TabIndex = 57
        Me.Button1.TabStop = False
        Me.Button1.Text = "&X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'H_S_4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.H_S_4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(272, 272)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a8)
        Me.Controls.Add(Me.a7)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.a9)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "H_S_4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "H_S_4"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents a1 As System.Windows.Forms.Button
    Friend WithEvents a4 As System.Windows.Forms.Button
    Friend WithEvents a8 As System.Windows.Forms.Button
    Friend WithEvents a7 As System.Windows.Forms.Button
    Friend WithEvents a6 As System.Windows.Forms.Button
    Friend WithEvents a9 As System.Windows.Forms.Button
    Friend WithEvents a5 As System.Windows.Forms.Button
    Friend WithEvents a3 As System.Windows.Forms.Button
    Friend WithEvents a2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
