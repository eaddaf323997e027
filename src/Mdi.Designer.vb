<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mdi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mdi))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.q1 = New System.Windows.Forms.ToolStripMenuItem
        Me.A1 = New System.Windows.Forms.ToolStripMenuItem
        Me.A2 = New System.Windows.Forms.ToolStripMenuItem
        Me.A3 = New System.Windows.Forms.ToolStripMenuItem
        Me.A4 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5 = New System.Windows.Forms.ToolStripMenuItem
        Me.A6 = New System.Windows.Forms.ToolStripMenuItem
        Me.A7 = New System.Windows.Forms.ToolStripMenuItem
        Me.A8 = New System.Windows.Forms.ToolStripMenuItem
        Me.A9 = New System.Windows.Forms.ToolStripMenuItem
        Me.A10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.B1 = New System.Windows.Forms.ToolStripMenuItem
        Me.B2 = New System.Windows.Forms.ToolStripMenuItem
        Me.B3 = New System.Windows.Forms.ToolStripMenuItem
        Me.B4 = New System.Windows.Forms.ToolStripMenuItem
        Me.B5 = New System.Windows.Forms.ToolStripMenuItem
        Me.B6 = New System.Windows.Forms.ToolStripMenuItem
        Me.B7 = New System.Windows.Forms.ToolStripMenuItem
        Me.B8 = New System.Windows.Forms.ToolStripMenuItem
        Me.B9 = New System.Windows.Forms.ToolStripMenuItem
        Me.B10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.C1 = New System.Windows.Forms.ToolStripMenuItem
        Me.C2 = New System.Windows.Forms.ToolStripMenuItem
        Me.C3 = New System.Windows.Forms.ToolStripMenuItem
        Me.C4 = New System.Windows.Forms.ToolStripMenuItem
        Me.C5 = New System.Windows.Forms.ToolStripMenuItem
        Me.C6 = New System.Windows.Forms.ToolStripMenuItem
        Me.C7 = New System.Windows.Forms.ToolStripMenuItem
        Me.C8 = New System.Windows.Forms.ToolStripMenuItem
        Me.C9 = New System.Windows.Forms.ToolStripMenuItem
        Me.C10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.D1 = New System.Windows.Forms.ToolStripMenuItem
        Me.D2 = New System.Windows.Forms.ToolStripMenuItem
        Me.D3 = New System.Windows.Forms.ToolStripMenuItem
        Me.D4 = New System.Windows.Forms.ToolStripMenuItem
        Me.D5 = New System.Windows.Forms.ToolStripMenuItem
        Me.D6 = New System.Windows.Forms.ToolStripMenuItem
        Me.D7 = New System.Windows.Forms.ToolStripMenuItem
        Me.D8 = New System.Windows.Forms.ToolStripMenuItem
        Me.D9 = New System.Windows.Forms.ToolStripMenuItem
        Me.D10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.JhGuqekuPØToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PØ1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PØ2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PØ3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PØ4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PØ5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.LShlok = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.LblDtl = New System.Windows.Forms.Label
        Me.lblExt = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(860, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.q1, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3, Me.ToolStripMenuItem5, Me.JhGuqekuPØToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'q1
        '
        Me.q1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A1, Me.A2, Me.A3, Me.A4, Me.A5, Me.A6, Me.A7, Me.A8, Me.A9, Me.A10})
        Me.q1.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(228, 26)
        Me.q1.Text = "O;kikj lacafÌr ç’u"
        '
        'A1
        '
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(379, 26)
        Me.A1.Text = "oLrq foØ; dk ç’u ¼foØ;ijhÕk½"
        '
        'A2
        '
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(379, 26)
        Me.A2.Text = "Âsrh djus ds ifjÆke ds ckjs eas ç’u ¼d`fÔdeZijhÕk½"
        '
        'A3
        '
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(379, 26)
        Me.A3.Text = "O;kikj ls lacafÌr ç’u ¼ÌukxeijhÕk½"
        '
        'A4
        '
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(379, 26)
        Me.A4.Text = "Ìu lap; dk ç’u ¼l×p;ijhÕk½"
        '
        'A5
        '
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(379, 26)
        Me.A5.Text = "O;olk; dk ç’u ¼O;kikjijhÕk½"
        '
        'A6
        '
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(379, 26)
        Me.A6.Text = "æO; ds ykÒ&gkfu dk ç’u ¼u""VæO;ijhÕk½"
        '
        'A7
        '
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(379, 26)
        Me.A7.Text = "ykÒ izkfIr dk ç’u ¼izkfIrijhÕk½"
        '
        'A8
        '
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(379, 26)
        Me.A8.Text = "xzkgd dh fpark dk ç’u ¼xzkgdijhÕk½"
        '
        'A9
        '
        Me.A9.Name = "A9"
        Me.A9.Size = New System.Drawing.Size(379, 26)
        Me.A9.Text = "Òkxhnkjh dk ç’u ¼laxijhÕk½"
        '
        'A10
        '
        Me.A10.Name = "A10"
        Me.A10.Size = New System.Drawing.Size(379, 26)
        Me.A10.Text = "Ìu dh fpark dk ç’u ¼ÌufpUrkijhÕk½"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.B1, Me.B2, Me.B3, Me.B4, Me.B5, Me.B6, Me.B7, Me.B8, Me.B9, Me.B10})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(228, 26)
        Me.ToolStripMenuItem1.Text = "lQyrk lacaÌh ç’u"
        '
        'B1
        '
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(310, 26)
        Me.B1.Text = "fo’okl dk ç’u ¼fo’oklijhÕk½"
        '
        'B2
        '
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(310, 26)
        Me.B2.Text = "dkeukiwfrZ dk ç’u ¼eu%dkeijhÕk½"
        '
        'B3
        '
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(310, 26)
        Me.B3.Text = "Ó=q ls eqfDr dk ç’u ¼xw<+Ó=¨%ijhÕk½"
        '
        'B4
        '
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(310, 26)
        Me.B4.Text = "lansg dk ç’u ¼ÒhrijhÕk½"
        '
        'B5
        '
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(310, 26)
        Me.B5.Text = "caÌu&eqfDr dk ç’u ¼cUÌuijhÕk½"
        '
        'B6
        '
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(310, 26)
        Me.B6.Text = "lykg nsus dk ç’u ¼eU=ijhÕk½"
        '
        'B7
        '
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(310, 26)
        Me.B7.Text = "lgk;rk lacaÌh ç’u ¼lgk;rkijhÕk½"
        '
        'B8
        '
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(310, 26)
        Me.B8.Text = "iwtk ls ykÒ dk ç’u ¼nsos""VijhÕk½"
        '
        'B9
        '
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(310, 26)
        Me.B9.Text = "xaxk dh izkfIr dk ç’u ¼xaxkizkfIrijhÕk½"
        '
        'B10
        '
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(310, 26)
        Me.B10.Text = "fpark dk ç’u ¼fpUrkijhÕk½"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10})
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(228, 26)
        Me.ToolStripMenuItem2.Text = "bPík lacaÌh ç’u"
        '
        'C1
        '
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(299, 26)
        Me.C1.Text = "xzg ifjorZu dk ç’u ¼LoLÉkuijhÕk½"
        '
        'C2
        '
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(299, 26)
        Me.C2.Text = "j¨x fuokjÆ dk ç’u ¼j¨xijhÕk½"
        '
        'C3
        '
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(299, 26)
        Me.C3.Text = "vkxeu dk ç’u ¼vkxeuijhÕk½"
        '
        'C4
        '
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(299, 26)
        Me.C4.Text = "fo|k ds lacaÌ esa ç’u ¼fo|kijhÕk½"
        '
        'C5
        '
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(299, 26)
        Me.C5.Text = "izse lacaÌh ç’u ¼izÆ;ijhÕk½"
        '
        'C6
        '
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(299, 26)
        Me.C6.Text = "fookg dk ç’u ¼fookgijhÕk½"
        '
        'C7
        '
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(299, 26)
        Me.C7.Text = ";k=k dk ç’u ¼xeuijhÕk½"
        '
        'C8
        '
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(299, 26)
        Me.C8.Text = "ekaxus dh bPNk dk ç’u ¼;k×pkijhÕk½"
        '
        'C9
        '
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(299, 26)
        Me.C9.Text = "larku lacaÌh ç’u ¼lUrkuijhÕk½"
        '
        'C10
        '
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(299, 26)
        Me.C10.Text = "feyu dk ç’u ¼feyuijhÕk½"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.D1, Me.D2, Me.D3, Me.D4, Me.D5, Me.D6, Me.D7, Me.D8, Me.D9, Me.D10})
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(228, 26)
        Me.ToolStripMenuItem4.Text = "vU; ç’u"
        '
        'D1
        '
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(345, 26)
        Me.D1.Text = "jkT; lacaÌh ç’u ¼jkT;ijhÕk½"
        '
        'D2
        '
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(345, 26)
        Me.D2.Text = "e`R;q lacaÌh ç’u ¼e`R;qfparkijhÕk½"
        '
        'D3
        '
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(345, 26)
        Me.D3.Text = "mfpr LÉku dk ç’u ¼oklfu:iÆijhÕk½"
        '
        'D4
        '
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(345, 26)
        Me.D4.Text = ";q) dk ç’u ¼;q)ijhÕk½"
        '
        'D5
        '
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(345, 26)
        Me.D5.Text = "xÒZ lacaÌh ç’u ¼xÒZijhÕk½"
        '
        'D6
        '
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(345, 26)
        Me.D6.Text = "dqÓyrk izkfIr dk ç’u ¼dqÓyijhÕk½"
        '
        'D7
        '
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(345, 26)
        Me.D7.Text = "okn&&viokn dk ç’u ¼oknijhÕk½"
        '
        'D8
        '
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(345, 26)
        Me.D8.Text = "fookn] foj¨Ì ,oa >xM+s dk ç’u ¼fooknijhÕk½"
        '
        'D9
        '
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(345, 26)
        Me.D9.Text = "nwr lacaÌh ç’u ¼nwrijhÕk½"
        '
        'D10
        '
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(345, 26)
        Me.D10.Text = "lacaÌ dk iz’u ¼lacaÌijhÕk½"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(228, 26)
        Me.ToolStripMenuItem3.Text = "Jh jke Óykdk ç’ukoyh"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(228, 26)
        Me.ToolStripMenuItem5.Text = "Jh d`"".k Óykdk ç’ukoyh"
        '
        'JhGuqekuPØToolStripMenuItem
        '
        Me.JhGuqekuPØToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PØ1ToolStripMenuItem, Me.PØ2ToolStripMenuItem, Me.PØ3ToolStripMenuItem, Me.PØ4ToolStripMenuItem, Me.PØ5ToolStripMenuItem})
        Me.JhGuqekuPØToolStripMenuItem.Font = New System.Drawing.Font("FS Hindi", 12.75!)
        Me.JhGuqekuPØToolStripMenuItem.Name = "JhGuqekuPØToolStripMenuItem"
        Me.JhGuqekuPØToolStripMenuItem.Size = New System.Drawing.Size(228, 26)
        Me.JhGuqekuPØToolStripMenuItem.Text = "Jh guqeku pØ"
        '
        'PØ1ToolStripMenuItem
        '
        Me.PØ1ToolStripMenuItem.Name = "PØ1ToolStripMenuItem"
        Me.PØ1ToolStripMenuItem.Size = New System.Drawing.Size(139, 26)
        Me.PØ1ToolStripMenuItem.Text = "pØ && 1"
        '
        'PØ2ToolStripMenuItem
        '
        Me.PØ2ToolStripMenuItem.Name = "PØ2ToolStripMenuItem"
        Me.PØ2ToolStripMenuItem.Size = New System.Drawing.Size(139, 26)
        Me.PØ2ToolStripMenuItem.Text = "pØ && 2"
        '
        'PØ3ToolStripMenuItem
        '
        Me.PØ3ToolStripMenuItem.Name = "PØ3ToolStripMenuItem"
        Me.PØ3ToolStripMenuItem.Size = New System.Drawing.Size(139, 26)
        Me.PØ3ToolStripMenuItem.Text = "pØ && 3"
        '
        'PØ4ToolStripMenuItem
        '
        Me.PØ4ToolStripMenuItem.Name = "PØ4ToolStripMenuItem"
        Me.PØ4ToolStripMenuItem.Size = New System.Drawing.Size(139, 26)
        Me.PØ4ToolStripMenuItem.Text = "pØ && 4"
        '
        'PØ5ToolStripMenuItem
        '
        Me.PØ5ToolStripMenuItem.Name = "PØ5ToolStripMenuItem"
        Me.PØ5ToolStripMenuItem.Size = New System.Drawing.Size(139, 26)
        Me.PØ5ToolStripMenuItem.Text = "pØ && 5"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer5)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(860, 470)
        Me.SplitContainer1.SplitterDistance = 112
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer5.Size = New System.Drawing.Size(860, 112)
        Me.SplitContainer5.SplitterDistance = 33
        Me.SplitContainer5.TabIndex = 1
        Me.SplitContainer5.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("FS Hindi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(860, 33)
        Me.Label1.TabIndex = 9
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.LShlok)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer3.Size = New System.Drawing.Size(860, 75)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 0
        Me.SplitContainer3.TabStop = False
        '
        'LShlok
        '
        Me.LShlok.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LShlok.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LShlok.Font = New System.Drawing.Font("FS Hindi", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LShlok.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LShlok.Location = New System.Drawing.Point(0, 0)
        Me.LShlok.Name = "LShlok"
        Me.LShlok.Size = New System.Drawing.Size(831, 75)
        Me.LShlok.TabIndex = 9
        Me.LShlok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(392, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 10)
        Me.Label2.TabIndex = 7
        Me.Label2.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer2.Size = New System.Drawing.Size(860, 354)
        Me.SplitContainer2.SplitterDistance = 251
        Me.SplitContainer2.TabIndex = 0
        Me.SplitContainer2.TabStop = False
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer6)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.lblExt)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer4.Size = New System.Drawing.Size(860, 99)
        Me.SplitContainer4.SplitterDistance = 67
        Me.SplitContainer4.TabIndex = 8
        Me.SplitContainer4.TabStop = False
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.IsSplitterFixed = True
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer6.Size = New System.Drawing.Size(860, 67)
        Me.SplitContainer6.SplitterDistance = 292
        Me.SplitContainer6.TabIndex = 0
        Me.SplitContainer6.TabStop = False
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.IsSplitterFixed = True
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.LblDtl)
        Me.SplitContainer7.Size = New System.Drawing.Size(564, 67)
        Me.SplitContainer7.SplitterDistance = 283
        Me.SplitContainer7.TabIndex = 0
        Me.SplitContainer7.TabStop = False
        '
        'LblDtl
        '
        Me.LblDtl.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDtl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDtl.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDtl.ForeColor = System.Drawing.Color.Green
        Me.LblDtl.Location = New System.Drawing.Point(0, 0)
        Me.LblDtl.Name = "LblDtl"
        Me.LblDtl.Size = New System.Drawing.Size(283, 67)
        Me.LblDtl.TabIndex = 6
        Me.LblDtl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExt
        '
        Me.lblExt.AutoSize = True
        Me.lblExt.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExt.ForeColor = System.Drawing.Color.Red
        Me.lblExt.Location = New System.Drawing.Point(0, 0)
        Me.lblExt.Name = "lblExt"
        Me.lblExt.Size = New System.Drawing.Size(142, 16)
        Me.lblExt.TabIndex = 8
        Me.lblExt.Text = """ Press  Alt+X  To Exit """
        Me.lblExt.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblExt.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(435, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 10)
        Me.Label3.TabIndex = 7
        Me.Label3.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 113)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(10, 11)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "E&xit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Mdi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(860, 494)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Mdi"
        Me.Text = "Hanumaan Jyotish"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents q1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents A1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JhGuqekuPØToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PØ1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PØ2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PØ3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PØ4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PØ5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LShlok As System.Windows.Forms.Label
    Friend WithEvents lblExt As System.Windows.Forms.Label
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents LblDtl As System.Windows.Forms.Label

End Class
