<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class color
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
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.p208 = New System.Windows.Forms.PictureBox
        Me.p194 = New System.Windows.Forms.PictureBox
        Me.p199 = New System.Windows.Forms.PictureBox
        Me.p26 = New System.Windows.Forms.PictureBox
        Me.p21 = New System.Windows.Forms.PictureBox
        Me.p24 = New System.Windows.Forms.PictureBox
        Me.p226 = New System.Windows.Forms.PictureBox
        Me.p23 = New System.Windows.Forms.PictureBox
        Me.p107 = New System.Windows.Forms.PictureBox
        Me.p102 = New System.Windows.Forms.PictureBox
        Me.p11 = New System.Windows.Forms.PictureBox
        Me.p45 = New System.Windows.Forms.PictureBox
        Me.p135 = New System.Windows.Forms.PictureBox
        Me.p106 = New System.Windows.Forms.PictureBox
        Me.p105 = New System.Windows.Forms.PictureBox
        Me.p141 = New System.Windows.Forms.PictureBox
        Me.p28 = New System.Windows.Forms.PictureBox
        Me.p37 = New System.Windows.Forms.PictureBox
        Me.p119 = New System.Windows.Forms.PictureBox
        Me.p29 = New System.Windows.Forms.PictureBox
        Me.p151 = New System.Windows.Forms.PictureBox
        Me.p38 = New System.Windows.Forms.PictureBox
        Me.p192 = New System.Windows.Forms.PictureBox
        Me.p104 = New System.Windows.Forms.PictureBox
        Me.p9 = New System.Windows.Forms.PictureBox
        Me.p101 = New System.Windows.Forms.PictureBox
        Me.p5 = New System.Windows.Forms.PictureBox
        Me.p153 = New System.Windows.Forms.PictureBox
        Me.p217 = New System.Windows.Forms.PictureBox
        Me.p18 = New System.Windows.Forms.PictureBox
        Me.p125 = New System.Windows.Forms.PictureBox
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.p208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.p1.Location = New System.Drawing.Point(3, 3)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(37, 36)
        Me.p1.TabIndex = 0
        Me.p1.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.p1)
        Me.FlowLayoutPanel1.Controls.Add(Me.p208)
        Me.FlowLayoutPanel1.Controls.Add(Me.p194)
        Me.FlowLayoutPanel1.Controls.Add(Me.p199)
        Me.FlowLayoutPanel1.Controls.Add(Me.p26)
        Me.FlowLayoutPanel1.Controls.Add(Me.p21)
        Me.FlowLayoutPanel1.Controls.Add(Me.p24)
        Me.FlowLayoutPanel1.Controls.Add(Me.p226)
        Me.FlowLayoutPanel1.Controls.Add(Me.p23)
        Me.FlowLayoutPanel1.Controls.Add(Me.p107)
        Me.FlowLayoutPanel1.Controls.Add(Me.p102)
        Me.FlowLayoutPanel1.Controls.Add(Me.p11)
        Me.FlowLayoutPanel1.Controls.Add(Me.p45)
        Me.FlowLayoutPanel1.Controls.Add(Me.p135)
        Me.FlowLayoutPanel1.Controls.Add(Me.p106)
        Me.FlowLayoutPanel1.Controls.Add(Me.p105)
        Me.FlowLayoutPanel1.Controls.Add(Me.p141)
        Me.FlowLayoutPanel1.Controls.Add(Me.p28)
        Me.FlowLayoutPanel1.Controls.Add(Me.p37)
        Me.FlowLayoutPanel1.Controls.Add(Me.p119)
        Me.FlowLayoutPanel1.Controls.Add(Me.p29)
        Me.FlowLayoutPanel1.Controls.Add(Me.p151)
        Me.FlowLayoutPanel1.Controls.Add(Me.p38)
        Me.FlowLayoutPanel1.Controls.Add(Me.p192)
        Me.FlowLayoutPanel1.Controls.Add(Me.p104)
        Me.FlowLayoutPanel1.Controls.Add(Me.p9)
        Me.FlowLayoutPanel1.Controls.Add(Me.p101)
        Me.FlowLayoutPanel1.Controls.Add(Me.p5)
        Me.FlowLayoutPanel1.Controls.Add(Me.p153)
        Me.FlowLayoutPanel1.Controls.Add(Me.p217)
        Me.FlowLayoutPanel1.Controls.Add(Me.p18)
        Me.FlowLayoutPanel1.Controls.Add(Me.p125)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(356, 175)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'p208
        '
        Me.p208.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.p208.Location = New System.Drawing.Point(46, 3)
        Me.p208.Name = "p208"
        Me.p208.Size = New System.Drawing.Size(37, 36)
        Me.p208.TabIndex = 1
        Me.p208.TabStop = False
        '
        'p194
        '
        Me.p194.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.p194.Location = New System.Drawing.Point(89, 3)
        Me.p194.Name = "p194"
        Me.p194.Size = New System.Drawing.Size(37, 36)
        Me.p194.TabIndex = 2
        Me.p194.TabStop = False
        '
        'p199
        '
        Me.p199.BackColor = System.Drawing.Color.Gray
        Me.p199.Location = New System.Drawing.Point(132, 3)
        Me.p199.Name = "p199"
        Me.p199.Size = New System.Drawing.Size(37, 36)
        Me.p199.TabIndex = 3
        Me.p199.TabStop = False
        '
        'p26
        '
        Me.p26.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.p26.Location = New System.Drawing.Point(175, 3)
        Me.p26.Name = "p26"
        Me.p26.Size = New System.Drawing.Size(37, 36)
        Me.p26.TabIndex = 4
        Me.p26.TabStop = False
        '
        'p21
        '
        Me.p21.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.p21.Location = New System.Drawing.Point(218, 3)
        Me.p21.Name = "p21"
        Me.p21.Size = New System.Drawing.Size(37, 36)
        Me.p21.TabIndex = 5
        Me.p21.TabStop = False
        '
        'p24
        '
        Me.p24.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.p24.Location = New System.Drawing.Point(261, 3)
        Me.p24.Name = "p24"
        Me.p24.Size = New System.Drawing.Size(37, 36)
        Me.p24.TabIndex = 6
        Me.p24.TabStop = False
        '
        'p226
        '
        Me.p226.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.p226.Location = New System.Drawing.Point(304, 3)
        Me.p226.Name = "p226"
        Me.p226.Size = New System.Drawing.Size(37, 36)
        Me.p226.TabIndex = 7
        Me.p226.TabStop = False
        '
        'p23
        '
        Me.p23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p23.Location = New System.Drawing.Point(3, 45)
        Me.p23.Name = "p23"
        Me.p23.Size = New System.Drawing.Size(37, 36)
        Me.p23.TabIndex = 8
        Me.p23.TabStop = False
        '
        'p107
        '
        Me.p107.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.p107.Location = New System.Drawing.Point(46, 45)
        Me.p107.Name = "p107"
        Me.p107.Size = New System.Drawing.Size(37, 36)
        Me.p107.TabIndex = 9
        Me.p107.TabStop = False
        '
        'p102
        '
        Me.p102.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.p102.Location = New System.Drawing.Point(89, 45)
        Me.p102.Name = "p102"
        Me.p102.Size = New System.Drawing.Size(37, 36)
        Me.p102.TabIndex = 10
        Me.p102.TabStop = False
        '
        'p11
        '
        Me.p11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.p11.Location = New System.Drawing.Point(132, 45)
        Me.p11.Name = "p11"
        Me.p11.Size = New System.Drawing.Size(37, 36)
        Me.p11.TabIndex = 11
        Me.p11.TabStop = False
        '
        'p45
        '
        Me.p45.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.p45.Location = New System.Drawing.Point(175, 45)
        Me.p45.Name = "p45"
        Me.p45.Size = New System.Drawing.Size(37, 36)
        Me.p45.TabIndex = 12
        Me.p45.TabStop = False
        '
        'p135
        '
        Me.p135.BackColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.p135.Location = New System.Drawing.Point(218, 45)
        Me.p135.Name = "p135"
        Me.p135.Size = New System.Drawing.Size(37, 36)
        Me.p135.TabIndex = 13
        Me.p135.TabStop = False
        '
        'p106
        '
        Me.p106.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p106.Location = New System.Drawing.Point(261, 45)
        Me.p106.Name = "p106"
        Me.p106.Size = New System.Drawing.Size(37, 36)
        Me.p106.TabIndex = 14
        Me.p106.TabStop = False
        '
        'p105
        '
        Me.p105.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.p105.Location = New System.Drawing.Point(304, 45)
        Me.p105.Name = "p105"
        Me.p105.Size = New System.Drawing.Size(37, 36)
        Me.p105.TabIndex = 15
        Me.p105.TabStop = False
        '
        'p141
        '
        Me.p141.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.p141.Location = New System.Drawing.Point(3, 87)
        Me.p141.Name = "p141"
        Me.p141.Size = New System.Drawing.Size(37, 36)
        Me.p141.TabIndex = 16
        Me.p141.TabStop = False
        '
        'p28
        '
        Me.p28.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.p28.Location = New System.Drawing.Point(46, 87)
        Me.p28.Name = "p28"
        Me.p28.Size = New System.Drawing.Size(37, 36)
        Me.p28.TabIndex = 17
        Me.p28.TabStop = False
        '
        'p37
        '
        Me.p37.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.p37.Location = New System.Drawing.Point(89, 87)
        Me.p37.Name = "p37"
        Me.p37.Size = New System.Drawing.Size(37, 36)
        Me.p37.TabIndex = 18
        Me.p37.TabStop = False
        '
        'p119
        '
        Me.p119.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.p119.Location = New System.Drawing.Point(132, 87)
        Me.p119.Name = "p119"
        Me.p119.Size = New System.Drawing.Size(37, 36)
        Me.p119.TabIndex = 19
        Me.p119.TabStop = False
        '
        'p29
        '
        Me.p29.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.p29.Location = New System.Drawing.Point(175, 87)
        Me.p29.Name = "p29"
        Me.p29.Size = New System.Drawing.Size(37, 36)
        Me.p29.TabIndex = 20
        Me.p29.TabStop = False
        '
        'p151
        '
        Me.p151.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.p151.Location = New System.Drawing.Point(218, 87)
        Me.p151.Name = "p151"
        Me.p151.Size = New System.Drawing.Size(37, 36)
        Me.p151.TabIndex = 21
        Me.p151.TabStop = False
        '
        'p38
        '
        Me.p38.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.p38.Location = New System.Drawing.Point(261, 87)
        Me.p38.Name = "p38"
        Me.p38.Size = New System.Drawing.Size(37, 36)
        Me.p38.TabIndex = 22
        Me.p38.TabStop = False
        '
        'p192
        '
        Me.p192.BackColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.p192.Location = New System.Drawing.Point(304, 87)
        Me.p192.Name = "p192"
        Me.p192.Size = New System.Drawing.Size(37, 36)
        Me.p192.TabIndex = 23
        Me.p192.TabStop = False
        '
        'p104
        '
        Me.p104.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.p104.Location = New System.Drawing.Point(3, 129)
        Me.p104.Name = "p104"
        Me.p104.Size = New System.Drawing.Size(37, 36)
        Me.p104.TabIndex = 24
        Me.p104.TabStop = False
        '
        'p9
        '
        Me.p9.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.p9.Location = New System.Drawing.Point(46, 129)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(37, 36)
        Me.p9.TabIndex = 25
        Me.p9.TabStop = False
        '
        'p101
        '
        Me.p101.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.p101.Location = New System.Drawing.Point(89, 129)
        Me.p101.Name = "p101"
        Me.p101.Size = New System.Drawing.Size(37, 36)
        Me.p101.TabIndex = 26
        Me.p101.TabStop = False
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.p5.Location = New System.Drawing.Point(132, 129)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(37, 36)
        Me.p5.TabIndex = 27
        Me.p5.TabStop = False
        '
        'p153
        '
        Me.p153.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.p153.Location = New System.Drawing.Point(175, 129)
        Me.p153.Name = "p153"
        Me.p153.Size = New System.Drawing.Size(37, 36)
        Me.p153.TabIndex = 28
        Me.p153.TabStop = False
        '
        'p217
        '
        Me.p217.BackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.p217.Location = New System.Drawing.Point(218, 129)
        Me.p217.Name = "p217"
        Me.p217.Size = New System.Drawing.Size(37, 36)
        Me.p217.TabIndex = 29
        Me.p217.TabStop = False
        '
        'p18
        '
        Me.p18.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.p18.Location = New System.Drawing.Point(261, 129)
        Me.p18.Name = "p18"
        Me.p18.Size = New System.Drawing.Size(37, 36)
        Me.p18.TabIndex = 30
        Me.p18.TabStop = False
        '
        'p125
        '
        Me.p125.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.p125.Location = New System.Drawing.Point(304, 129)
        Me.p125.Name = "p125"
        Me.p125.Size = New System.Drawing.Size(37, 36)
        Me.p125.TabIndex = 31
        Me.p125.TabStop = False
        '
        'color
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 199)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "color"
        Me.Text = "Select a color"
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.p208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p125, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents p208 As System.Windows.Forms.PictureBox
    Friend WithEvents p194 As System.Windows.Forms.PictureBox
    Friend WithEvents p199 As System.Windows.Forms.PictureBox
    Friend WithEvents p26 As System.Windows.Forms.PictureBox
    Friend WithEvents p21 As System.Windows.Forms.PictureBox
    Friend WithEvents p24 As System.Windows.Forms.PictureBox
    Friend WithEvents p226 As System.Windows.Forms.PictureBox
    Friend WithEvents p23 As System.Windows.Forms.PictureBox
    Friend WithEvents p107 As System.Windows.Forms.PictureBox
    Friend WithEvents p102 As System.Windows.Forms.PictureBox
    Friend WithEvents p11 As System.Windows.Forms.PictureBox
    Friend WithEvents p45 As System.Windows.Forms.PictureBox
    Friend WithEvents p135 As System.Windows.Forms.PictureBox
    Friend WithEvents p106 As System.Windows.Forms.PictureBox
    Friend WithEvents p105 As System.Windows.Forms.PictureBox
    Friend WithEvents p141 As System.Windows.Forms.PictureBox
    Friend WithEvents p28 As System.Windows.Forms.PictureBox
    Friend WithEvents p37 As System.Windows.Forms.PictureBox
    Friend WithEvents p119 As System.Windows.Forms.PictureBox
    Friend WithEvents p29 As System.Windows.Forms.PictureBox
    Friend WithEvents p151 As System.Windows.Forms.PictureBox
    Friend WithEvents p38 As System.Windows.Forms.PictureBox
    Friend WithEvents p192 As System.Windows.Forms.PictureBox
    Friend WithEvents p104 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents p101 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p153 As System.Windows.Forms.PictureBox
    Friend WithEvents p217 As System.Windows.Forms.PictureBox
    Friend WithEvents p18 As System.Windows.Forms.PictureBox
    Friend WithEvents p125 As System.Windows.Forms.PictureBox
End Class
