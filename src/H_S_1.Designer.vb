<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class H_S_1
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
        Me.a43 = New System.Windows.Forms.Button
        Me.a1 = New System.Windows.Forms.Button
        Me.a23 = New System.Windows.Forms.Button
        Me.a32 = New System.Windows.Forms.Button
        Me.a15 = New System.Windows.Forms.Button
        Me.a48 = New System.Windows.Forms.Button
        Me.a21 = New System.Windows.Forms.Button
        Me.a35 = New System.Windows.Forms.Button
        Me.a9 = New System.Windows.Forms.Button
        Me.a30 = New System.Windows.Forms.Button
        Me.a12 = New System.Windows.Forms.Button
        Me.a22 = New System.Windows.Forms.Button
        Me.a4 = New System.Windows.Forms.Button
        Me.a49 = New System.Windows.Forms.Button
        Me.a42 = New System.Windows.Forms.Button
        Me.a6 = New System.Windows.Forms.Button
        Me.a38 = New System.Windows.Forms.Button
        Me.a41 = New System.Windows.Forms.Button
        Me.a19 = New System.Windows.Forms.Button
        Me.a36 = New System.Windows.Forms.Button
        Me.a20 = New System.Windows.Forms.Button
        Me.a47 = New System.Windows.Forms.Button
        Me.a13 = New System.Windows.Forms.Button
        Me.a37 = New System.Windows.Forms.Button
        Me.a24 = New System.Windows.Forms.Button
        Me.a8 = New System.Windows.Forms.Button
        Me.a31 = New System.Windows.Forms.Button
        Me.a16 = New System.Windows.Forms.Button
        Me.a3 = New System.Windows.Forms.Button
        Me.a29 = New System.Windows.Forms.Button
        Me.a45 = New System.Windows.Forms.Button
        Me.a34 = New System.Windows.Forms.Button
        Me.a25 = New System.Windows.Forms.Button
        Me.a33 = New System.Windows.Forms.Button
        Me.a46 = New System.Windows.Forms.Button
        Me.a26 = New System.Windows.Forms.Button
        Me.a10 = New System.Windows.Forms.Button
        Me.a40 = New System.Windows.Forms.Button
        Me.a27 = New System.Windows.Forms.Button
        Me.a14 = New System.Windows.Forms.Button
        Me.a17 = New System.Windows.Forms.Button
        Me.a5 = New System.Windows.Forms.Button
        Me.a7 = New System.Windows.Forms.Button
        Me.a44 = New System.Windows.Forms.Button
        Me.a39 = New System.Windows.Forms.Button
        Me.a28 = New System.Windows.Forms.Button
        Me.a18 = New System.Windows.Forms.Button
        Me.a11 = New System.Windows.Forms.Button
        Me.a2 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'a43
        '
        Me.a43.BackColor = System.Drawing.Color.Transparent
        Me.a43.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a43.FlatAppearance.BorderSize = 0
        Me.a43.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a43.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a43.Location = New System.Drawing.Point(67, 7)
        Me.a43.Name = "a43"
        Me.a43.Size = New System.Drawing.Size(21, 22)
        Me.a43.TabIndex = 34
        Me.a43.TabStop = False
        Me.a43.UseVisualStyleBackColor = False
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a1.FlatAppearance.BorderSize = 0
        Me.a1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a1.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.Location = New System.Drawing.Point(12, 7)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(25, 23)
        Me.a1.TabIndex = 35
        Me.a1.TabStop = False
        Me.a1.UseVisualStyleBackColor = False
        '
        'a23
        '
        Me.a23.BackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a23.FlatAppearance.BorderSize = 0
        Me.a23.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a23.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a23.Location = New System.Drawing.Point(44, 27)
        Me.a23.Name = "a23"
        Me.a23.Size = New System.Drawing.Size(21, 22)
        Me.a23.TabIndex = 34
        Me.a23.TabStop = False
        Me.a23.UseVisualStyleBackColor = False
        '
        'a32
        '
        Me.a32.BackColor = System.Drawing.Color.Transparent
        Me.a32.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a32.FlatAppearance.BorderSize = 0
        Me.a32.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a32.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a32.Location = New System.Drawing.Point(113, 8)
        Me.a32.Name = "a32"
        Me.a32.Size = New System.Drawing.Size(21, 22)
        Me.a32.TabIndex = 34
        Me.a32.TabStop = False
        Me.a32.UseVisualStyleBackColor = False
        '
        'a15
        '
        Me.a15.BackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a15.FlatAppearance.BorderSize = 0
        Me.a15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a15.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a15.Location = New System.Drawing.Point(89, 28)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(21, 22)
        Me.a15.TabIndex = 36
        Me.a15.TabStop = False
        Me.a15.UseVisualStyleBackColor = False
        '
        'a48
        '
        Me.a48.BackColor = System.Drawing.Color.Transparent
        Me.a48.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a48.FlatAppearance.BorderSize = 0
        Me.a48.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a48.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a48.Location = New System.Drawing.Point(137, 27)
        Me.a48.Name = "a48"
        Me.a48.Size = New System.Drawing.Size(21, 22)
        Me.a48.TabIndex = 36
        Me.a48.TabStop = False
        Me.a48.UseVisualStyleBackColor = False
        '
        'a21
        '
        Me.a21.BackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a21.FlatAppearance.BorderSize = 0
        Me.a21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a21.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a21.Location = New System.Drawing.Point(159, 7)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(21, 22)
        Me.a21.TabIndex = 36
        Me.a21.TabStop = False
        Me.a21.UseVisualStyleBackColor = False
        '
        'a35
        '
        Me.a35.BackColor = System.Drawing.Color.Transparent
        Me.a35.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a35.FlatAppearance.BorderSize = 0
        Me.a35.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a35.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a35.Location = New System.Drawing.Point(203, 7)
        Me.a35.Name = "a35"
        Me.a35.Size = New System.Drawing.Size(22, 22)
        Me.a35.TabIndex = 36
        Me.a35.TabStop = False
        Me.a35.UseVisualStyleBackColor = False
        '
        'a9
        '
        Me.a9.BackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a9.FlatAppearance.BorderSize = 0
        Me.a9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a9.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a9.Location = New System.Drawing.Point(180, 27)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(23, 20)
        Me.a9.TabIndex = 35
        Me.a9.TabStop = False
        Me.a9.UseVisualStyleBackColor = False
        '
        'a30
        '
        Me.a30.BackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a30.FlatAppearance.BorderSize = 0
        Me.a30.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a30.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a30.Location = New System.Drawing.Point(226, 27)
        Me.a30.Name = "a30"
        Me.a30.Size = New System.Drawing.Size(22, 22)
        Me.a30.TabIndex = 36
        Me.a30.TabStop = False
        Me.a30.UseVisualStyleBackColor = False
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a12.FlatAppearance.BorderSize = 0
        Me.a12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a12.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a12.Location = New System.Drawing.Point(250, 7)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(21, 22)
        Me.a12.TabIndex = 36
        Me.a12.TabStop = False
        Me.a12.UseVisualStyleBackColor = False
        '
        'a22
        '
        Me.a22.BackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a22.FlatAppearance.BorderSize = 0
        Me.a22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a22.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a22.Location = New System.Drawing.Point(272, 27)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(22, 22)
        Me.a22.TabIndex = 36
        Me.a22.TabStop = False
        Me.a22.UseVisualStyleBackColor = False
        '
        'a4
        '
        Me.a4.BackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a4.FlatAppearance.BorderSize = 0
        Me.a4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a4.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a4.Location = New System.Drawing.Point(300, 7)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(23, 20)
        Me.a4.TabIndex = 35
        Me.a4.TabStop = False
        Me.a4.UseVisualStyleBackColor = False
        '
        'a49
        '
        Me.a49.BackColor = System.Drawing.Color.Transparent
        Me.a49.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a49.FlatAppearance.BorderSize = 0
        Me.a49.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a49.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a49.Location = New System.Drawing.Point(42, 55)
        Me.a49.Name = "a49"
        Me.a49.Size = New System.Drawing.Size(21, 22)
        Me.a49.TabIndex = 34
        Me.a49.TabStop = False
        Me.a49.UseVisualStyleBackColor = False
        '
        'a42
        '
        Me.a42.BackColor = System.Drawing.Color.Transparent
        Me.a42.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a42.FlatAppearance.BorderSize = 0
        Me.a42.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a42.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a42.Location = New System.Drawing.Point(89, 55)
        Me.a42.Name = "a42"
        Me.a42.Size = New System.Drawing.Size(21, 22)
        Me.a42.TabIndex = 36
        Me.a42.TabStop = False
        Me.a42.UseVisualStyleBackColor = False
        '
        'a6
        '
        Me.a6.BackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a6.FlatAppearance.BorderSize = 0
        Me.a6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a6.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a6.Location = New System.Drawing.Point(134, 52)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(23, 20)
        Me.a6.TabIndex = 35
        Me.a6.TabStop = False
        Me.a6.UseVisualStyleBackColor = False
        '
        'a38
        '
        Me.a38.BackColor = System.Drawing.Color.Transparent
        Me.a38.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a38.FlatAppearance.BorderSize = 0
        Me.a38.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a38.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a38.Location = New System.Drawing.Point(182, 54)
        Me.a38.Name = "a38"
        Me.a38.Size = New System.Drawing.Size(22, 22)
        Me.a38.TabIndex = 36
        Me.a38.TabStop = False
        Me.a38.UseVisualStyleBackColor = False
        '
        'a41
        '
        Me.a41.BackColor = System.Drawing.Color.Transparent
        Me.a41.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a41.FlatAppearance.BorderSize = 0
        Me.a41.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a41.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a41.Location = New System.Drawing.Point(227, 54)
        Me.a41.Name = "a41"
        Me.a41.Size = New System.Drawing.Size(22, 22)
        Me.a41.TabIndex = 36
        Me.a41.TabStop = False
        Me.a41.UseVisualStyleBackColor = False
        '
        'a19
        '
        Me.a19.BackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a19.FlatAppearance.BorderSize = 0
        Me.a19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a19.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a19.Location = New System.Drawing.Point(274, 53)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(22, 22)
        Me.a19.TabIndex = 36
        Me.a19.TabStop = False
        Me.a19.UseVisualStyleBackColor = False
        '
        'a36
        '
        Me.a36.BackColor = System.Drawing.Color.Transparent
        Me.a36.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a36.FlatAppearance.BorderSize = 0
        Me.a36.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a36.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a36.Location = New System.Drawing.Point(66, 74)
        Me.a36.Name = "a36"
        Me.a36.Size = New System.Drawing.Size(21, 22)
        Me.a36.TabIndex = 36
        Me.a36.TabStop = False
        Me.a36.UseVisualStyleBackColor = False
        '
        'a20
        '
        Me.a20.BackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a20.FlatAppearance.BorderSize = 0
        Me.a20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a20.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a20.Location = New System.Drawing.Point(113, 74)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(21, 22)
        Me.a20.TabIndex = 36
        Me.a20.TabStop = False
        Me.a20.UseVisualStyleBackColor = False
        '
        'a47
        '
        Me.a47.BackColor = System.Drawing.Color.Transparent
        Me.a47.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a47.FlatAppearance.BorderSize = 0
        Me.a47.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a47.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a47.Location = New System.Drawing.Point(158, 73)
        Me.a47.Name = "a47"
        Me.a47.Size = New System.Drawing.Size(21, 22)
        Me.a47.TabIndex = 36
        Me.a47.TabStop = False
        Me.a47.UseVisualStyleBackColor = False
        '
        'a13
        '
        Me.a13.BackColor = System.Drawing.Color.Transparent
        Me.a13.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a13.FlatAppearance.BorderSize = 0
        Me.a13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a13.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a13.Location = New System.Drawing.Point(206, 74)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(21, 22)
        Me.a13.TabIndex = 36
        Me.a13.TabStop = False
        Me.a13.UseVisualStyleBackColor = False
        '
        'a37
        '
        Me.a37.BackColor = System.Drawing.Color.Transparent
        Me.a37.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a37.FlatAppearance.BorderSize = 0
        Me.a37.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a37.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a37.Location = New System.Drawing.Point(250, 74)
        Me.a37.Name = "a37"
        Me.a37.Size = New System.Drawing.Size(22, 22)
        Me.a37.TabIndex = 36
        Me.a37.TabStop = False
        Me.a37.UseVisualStyleBackColor = False
        '
        'a24
        '
        Me.a24.BackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a24.FlatAppearance.BorderSize = 0
        Me.a24.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a24.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a24.Location = New System.Drawing.Point(90, 123)
        Me.a24.Name = "a24"
        Me.a24.Size = New System.Drawing.Size(21, 22)
        Me.a24.TabIndex = 36
        Me.a24.TabStop = False
        Me.a24.UseVisualStyleBackColor = False
        '
        'a8
        '
        Me.a8.BackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a8.FlatAppearance.BorderSize = 0
        Me.a8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a8.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a8.Location = New System.Drawing.Point(61, 103)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(26, 20)
        Me.a8.TabIndex = 35
        Me.a8.TabStop = False
        Me.a8.UseVisualStyleBackColor = False
        '
        'a31
        '
        Me.a31.BackColor = System.Drawing.Color.Transparent
        Me.a31.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a31.FlatAppearance.BorderSize = 0
        Me.a31.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a31.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a31.Location = New System.Drawing.Point(111, 101)
        Me.a31.Name = "a31"
        Me.a31.Size = New System.Drawing.Size(21, 22)
        Me.a31.TabIndex = 36
        Me.a31.TabStop = False
        Me.a31.UseVisualStyleBackColor = False
        '
        'a16
        '
        Me.a16.BackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a16.FlatAppearance.BorderSize = 0
        Me.a16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a16.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a16.Location = New System.Drawing.Point(136, 123)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(21, 22)
        Me.a16.TabIndex = 36
        Me.a16.TabStop = False
        Me.a16.UseVisualStyleBackColor = False
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a3.FlatAppearance.BorderSize = 0
        Me.a3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a3.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a3.Location = New System.Drawing.Point(158, 101)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(22, 20)
        Me.a3.TabIndex = 35
        Me.a3.TabStop = False
        Me.a3.UseVisualStyleBackColor = False
        '
        'a29
        '
        Me.a29.BackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a29.FlatAppearance.BorderSize = 0
        Me.a29.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a29.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a29.Location = New System.Drawing.Point(183, 122)
        Me.a29.Name = "a29"
        Me.a29.Size = New System.Drawing.Size(21, 22)
        Me.a29.TabIndex = 36
        Me.a29.TabStop = False
        Me.a29.UseVisualStyleBackColor = False
        '
        'a45
        '
        Me.a45.BackColor = System.Drawing.Color.Transparent
        Me.a45.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a45.FlatAppearance.BorderSize = 0
        Me.a45.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a45.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a45.Location = New System.Drawing.Point(206, 100)
        Me.a45.Name = "a45"
        Me.a45.Size = New System.Drawing.Size(21, 22)
        Me.a45.TabIndex = 36
        Me.a45.TabStop = False
        Me.a45.UseVisualStyleBackColor = False
        '
        'a34
        '
        Me.a34.BackColor = System.Drawing.Color.Transparent
        Me.a34.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a34.FlatAppearance.BorderSize = 0
        Me.a34.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a34.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a34.Location = New System.Drawing.Point(227, 123)
        Me.a34.Name = "a34"
        Me.a34.Size = New System.Drawing.Size(21, 22)
        Me.a34.TabIndex = 36
        Me.a34.TabStop = False
        Me.a34.UseVisualStyleBackColor = False
        '
        'a25
        '
        Me.a25.BackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a25.FlatAppearance.BorderSize = 0
        Me.a25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a25.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a25.Location = New System.Drawing.Point(251, 100)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(21, 22)
        Me.a25.TabIndex = 36
        Me.a25.TabStop = False
        Me.a25.UseVisualStyleBackColor = False
        '
        'a33
        '
        Me.a33.BackColor = System.Drawing.Color.Transparent
        Me.a33.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a33.FlatAppearance.BorderSize = 0
        Me.a33.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a33.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a33.Location = New System.Drawing.Point(87, 151)
        Me.a33.Name = "a33"
        Me.a33.Size = New System.Drawing.Size(21, 22)
        Me.a33.TabIndex = 36
        Me.a33.TabStop = False
        Me.a33.UseVisualStyleBackColor = False
        '
        'a46
        '
        Me.a46.BackColor = System.Drawing.Color.Transparent
        Me.a46.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a46.FlatAppearance.BorderSize = 0
        Me.a46.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a46.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a46.Location = New System.Drawing.Point(112, 170)
        Me.a46.Name = "a46"
        Me.a46.Size = New System.Drawing.Size(21, 22)
        Me.a46.TabIndex = 36
        Me.a46.TabStop = False
        Me.a46.UseVisualStyleBackColor = False
        '
        'a26
        '
        Me.a26.BackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a26.FlatAppearance.BorderSize = 0
        Me.a26.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a26.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a26.Location = New System.Drawing.Point(135, 151)
        Me.a26.Name = "a26"
        Me.a26.Size = New System.Drawing.Size(21, 22)
        Me.a26.TabIndex = 36
        Me.a26.TabStop = False
        Me.a26.UseVisualStyleBackColor = False
        '
        'a10
        '
        Me.a10.BackColor = System.Drawing.Color.Transparent
        Me.a10.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a10.FlatAppearance.BorderSize = 0
        Me.a10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a10.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a10.Location = New System.Drawing.Point(158, 170)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(21, 22)
        Me.a10.TabIndex = 36
        Me.a10.TabStop = False
        Me.a10.UseVisualStyleBackColor = False
        '
        'a40
        '
        Me.a40.BackColor = System.Drawing.Color.Transparent
        Me.a40.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a40.FlatAppearance.BorderSize = 0
        Me.a40.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a40.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a40.Location = New System.Drawing.Point(181, 150)
        Me.a40.Name = "a40"
        Me.a40.Size = New System.Drawing.Size(21, 22)
        Me.a40.TabIndex = 36
        Me.a40.TabStop = False
        Me.a40.UseVisualStyleBackColor = False
        '
        'a27
        '
        Me.a27.BackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a27.FlatAppearance.BorderSize = 0
        Me.a27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a27.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a27.Location = New System.Drawing.Point(205, 167)
        Me.a27.Name = "a27"
        Me.a27.Size = New System.Drawing.Size(21, 22)
        Me.a27.TabIndex = 36
        Me.a27.TabStop = False
        Me.a27.UseVisualStyleBackColor = False
        '
        'a14
        '
        Me.a14.BackColor = System.Drawing.Color.Transparent
        Me.a14.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a14.FlatAppearance.BorderSize = 0
        Me.a14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a14.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a14.Location = New System.Drawing.Point(229, 149)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(21, 22)
        Me.a14.TabIndex = 36
        Me.a14.TabStop = False
        Me.a14.UseVisualStyleBackColor = False
        '
        'a17
        '
        Me.a17.BackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a17.FlatAppearance.BorderSize = 0
        Me.a17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a17.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a17.Location = New System.Drawing.Point(158, 198)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(21, 22)
        Me.a17.TabIndex = 36
        Me.a17.TabStop = False
        Me.a17.UseVisualStyleBackColor = False
        '
        'a5
        '
        Me.a5.BackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a5.FlatAppearance.BorderSize = 0
        Me.a5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a5.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a5.Location = New System.Drawing.Point(105, 199)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(31, 20)
        Me.a5.TabIndex = 35
        Me.a5.TabStop = False
        Me.a5.UseVisualStyleBackColor = False
        '
        'a7
        '
        Me.a7.BackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a7.FlatAppearance.BorderSize = 0
        Me.a7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a7.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a7.Location = New System.Drawing.Point(203, 195)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(24, 23)
        Me.a7.TabIndex = 35
        Me.a7.TabStop = False
        Me.a7.UseVisualStyleBackColor = False
        '
        'a44
        '
        Me.a44.BackColor = System.Drawing.Color.Transparent
        Me.a44.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a44.FlatAppearance.BorderSize = 0
        Me.a44.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a44.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a44.Location = New System.Drawing.Point(134, 219)
        Me.a44.Name = "a44"
        Me.a44.Size = New System.Drawing.Size(21, 22)
        Me.a44.TabIndex = 36
        Me.a44.TabStop = False
        Me.a44.UseVisualStyleBackColor = False
        '
        'a39
        '
        Me.a39.BackColor = System.Drawing.Color.Transparent
        Me.a39.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a39.FlatAppearance.BorderSize = 0
        Me.a39.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a39.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a39.Location = New System.Drawing.Point(181, 219)
        Me.a39.Name = "a39"
        Me.a39.Size = New System.Drawing.Size(21, 22)
        Me.a39.TabIndex = 36
        Me.a39.TabStop = False
        Me.a39.UseVisualStyleBackColor = False
        '
        'a28
        '
        Me.a28.BackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a28.FlatAppearance.BorderSize = 0
        Me.a28.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a28.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a28.Location = New System.Drawing.Point(136, 246)
        Me.a28.Name = "a28"
        Me.a28.Size = New System.Drawing.Size(21, 22)
        Me.a28.TabIndex = 36
        Me.a28.TabStop = False
        Me.a28.UseVisualStyleBackColor = False
        '
        'a18
        '
        Me.a18.BackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a18.FlatAppearance.BorderSize = 0
        Me.a18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a18.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a18.Location = New System.Drawing.Point(180, 245)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(26, 22)
        Me.a18.TabIndex = 36
        Me.a18.TabStop = False
        Me.a18.UseVisualStyleBackColor = False
        '
        'a11
        '
        Me.a11.BackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a11.FlatAppearance.BorderSize = 0
        Me.a11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a11.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a11.Location = New System.Drawing.Point(158, 269)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(21, 22)
        Me.a11.TabIndex = 36
        Me.a11.TabStop = False
        Me.a11.UseVisualStyleBackColor = False
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.a2.FlatAppearance.BorderSize = 0
        Me.a2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.a2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.a2.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.Location = New System.Drawing.Point(154, 295)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(26, 22)
        Me.a2.TabIndex = 35
        Me.a2.TabStop = False
        Me.a2.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button50.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("FS Hindi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(260, 328)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(21, 22)
        Me.Button50.TabIndex = 37
        Me.Button50.TabStop = False
        Me.Button50.Text = "&x"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Timer3
        '
        '
        'H_S_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = Global.Hanumaan_Jyotish.My.Resources.Resources.H_S__
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(335, 350)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.a19)
        Me.Controls.Add(Me.a22)
        Me.Controls.Add(Me.a38)
        Me.Controls.Add(Me.a37)
        Me.Controls.Add(Me.a41)
        Me.Controls.Add(Me.a30)
        Me.Controls.Add(Me.a35)
        Me.Controls.Add(Me.a12)
        Me.Controls.Add(Me.a21)
        Me.Controls.Add(Me.a48)
        Me.Controls.Add(Me.a13)
        Me.Controls.Add(Me.a47)
        Me.Controls.Add(Me.a45)
        Me.Controls.Add(Me.a25)
        Me.Controls.Add(Me.a34)
        Me.Controls.Add(Me.a29)
        Me.Controls.Add(Me.a16)
        Me.Controls.Add(Me.a31)
        Me.Controls.Add(Me.a20)
        Me.Controls.Add(Me.a26)
        Me.Controls.Add(Me.a14)
        Me.Controls.Add(Me.a27)
        Me.Controls.Add(Me.a40)
        Me.Controls.Add(Me.a10)
        Me.Controls.Add(Me.a39)
        Me.Controls.Add(Me.a11)
        Me.Controls.Add(Me.a18)
        Me.Controls.Add(Me.a28)
        Me.Controls.Add(Me.a44)
        Me.Controls.Add(Me.a17)
        Me.Controls.Add(Me.a46)
        Me.Controls.Add(Me.a33)
        Me.Controls.Add(Me.a24)
        Me.Controls.Add(Me.a36)
        Me.Controls.Add(Me.a42)
        Me.Controls.Add(Me.a15)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a8)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.a7)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.a9)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.a32)
        Me.Controls.Add(Me.a49)
        Me.Controls.Add(Me.a23)
        Me.Controls.Add(Me.a43)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "H_S_1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "H_C_1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents a43 As System.Windows.Forms.Button
    Friend WithEvents a1 As System.Windows.Forms.Button
    Friend WithEvents a23 As System.Windows.Forms.Button
    Friend WithEvents a32 As System.Windows.Forms.Button
    Friend WithEvents a15 As System.Windows.Forms.Button
    Friend WithEvents a48 As System.Windows.Forms.Button
    Friend WithEvents a21 As System.Windows.Forms.Button
    Friend WithEvents a35 As System.Windows.Forms.Button
    Friend WithEvents a9 As System.Windows.Forms.Button
    Friend WithEvents a30 As System.Windows.Forms.Button
    Friend WithEvents a12 As System.Windows.Forms.Button
    Friend WithEvents a22 As System.Windows.Forms.Button
    Friend WithEvents a4 As System.Windows.Forms.Button
    Friend WithEvents a49 As System.Windows.Forms.Button
    Friend WithEvents a42 As System.Windows.Forms.Button
    Friend WithEvents a6 As System.Windows.Forms.Button
    Friend WithEvents a38 As System.Windows.Forms.Button
    Friend WithEvents a41 As System.Windows.Forms.Button
    Friend WithEvents a19 As System.Windows.Forms.Button
    Friend WithEvents a36 As System.Windows.Forms.Button
    Friend WithEvents a20 As System.Windows.Forms.Button
    Friend WithEvents a47 As System.Windows.Forms.Button
    Friend WithEvents a13 As System.Windows.Forms.Button
    Friend WithEvents a37 As System.Windows.Forms.Button
    Friend WithEvents a24 As System.Windows.Forms.Button
    Friend WithEvents a8 As System.Windows.Forms.Button
    Friend WithEvents a31 As System.Windows.Forms.Button
    Friend WithEvents a16 As System.Windows.Forms.Button
    Friend WithEvents a3 As System.Windows.Forms.Button
    Friend WithEvents a29 As System.Windows.Forms.Button
    Friend WithEvents a45 As System.Windows.Forms.Button
    Friend WithEvents a34 As System.Windows.Forms.Button
    Friend WithEvents a25 As System.Windows.Forms.Button
    Friend WithEvents a33 As System.Windows.Forms.Button
    Friend WithEvents a46 As System.Windows.Forms.Button
    Friend WithEvents a26 As System.Windows.Forms.Button
    Friend WithEvents a10 As System.Windows.Forms.Button
    Friend WithEvents a40 As System.Windows.Forms.Button
    Friend WithEvents a27 As System.Windows.Forms.Button
    Friend WithEvents a14 As System.Windows.Forms.Button
    Friend WithEvents a17 As System.Windows.Forms.Button
    Friend WithEvents a5 As System.Windows.Forms.Button
    Friend WithEvents a7 As System.Windows.Forms.Button
    Friend WithEvents a44 As System.Windows.Forms.Button
    Friend WithEvents a39 As System.Windows.Forms.Button
    Friend WithEvents a28 As System.Windows.Forms.Button
    Friend WithEvents a18 As System.Windows.Forms.Button
    Friend WithEvents a11 As System.Windows.Forms.Button
    Friend WithEvents a2 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
