Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeQuadri()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me._cuore_20.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_20.Name = "_cuore_20"
        Me._cuore_20.Size = New System.Drawing.Size(1, 1)
        Me._cuore_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_20.TabIndex = 98
        Me._cuore_20.TabStop = False
        Me._cuore_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_21, CType(21, Short))
        Me._cuore_21.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_21.Name = "_cuore_21"
        Me._cuore_21.Size = New System.Drawing.Size(1, 1)
        Me._cuore_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_21.TabIndex = 99
        Me._cuore_21.TabStop = False
        Me._cuore_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_22, CType(22, Short))
        Me._cuore_22.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_22.Name = "_cuore_22"
        Me._cuore_22.Size = New System.Drawing.Size(1, 1)
        Me._cuore_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_22.TabIndex = 100
        Me._cuore_22.TabStop = False
        Me._cuore_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_23, CType(23, Short))
        Me._cuore_23.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_23.Name = "_cuore_23"
        Me._cuore_23.Size = New System.Drawing.Size(1, 1)
        Me._cuore_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_23.TabIndex = 101
        Me._cuore_23.TabStop = False
        Me._cuore_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_24, CType(24, Short))
        Me._cuore_24.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_24.Name = "_cuore_24"
        Me._cuore_24.Size = New System.Drawing.Size(1, 1)
        Me._cuore_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_24.TabIndex = 102
        Me._cuore_24.TabStop = False
        Me._cuore_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_25, CType(25, Short))
        Me._cuore_25.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_25.Name = "_cuore_25"
        Me._cuore_25.Size = New System.Drawing.Size(1, 1)
        Me._cuore_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_25.TabIndex = 103
        Me._cuore_25.TabStop = False
        Me._cuore_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_26, CType(26, Short))
        Me._cuore_26.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_26.Name = "_cuore_26"
        Me._cuore_26.Size = New System.Drawing.Size(1, 1)
        Me._cuore_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_26.TabIndex = 104
        Me._cuore_26.TabStop = False
        Me._cuore_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_27, CType(27, Short))
        Me._cuore_27.Location = New System.Drawing.Point(-666, 560)
        Me._cuore_27.Name = "_cuore_27"
        Me._cuore_27.Size = New System.Drawing.Size(1, 1)
        Me._cuore_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_27.TabIndex = 105
        Me._cuore_27.TabStop = False
        Me.StatusLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StatusLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.Color.Black
        Me.StatusLabels.SetIndex(Me.StatusLabel2, CType(2, Short))
        Me.StatusLabel2.Location = New System.Drawing.Point(0, 560)
        Me.StatusLabel2.Name = "_fn_2"
        Me.StatusLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel2.Size = New System.Drawing.Size(2222, 222)
        Me.StatusLabel2.TabIndex = 9
        Me._giallo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._giallo_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._giallo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._giallo_0.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._giallo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.giallo.SetIndex(Me._giallo_0, CType(0, Short))
        Me._giallo_0.Location = New System.Drawing.Point(250, 500)
        Me._giallo_0.Name = "_giallo_0"
        Me._giallo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._giallo_0.Size = New System.Drawing.Size(15, 15)
        Me._giallo_0.TabIndex = 73
        Me._fiumi_1005.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_1005.Image = CType(resources.GetObject("_fiumi_1005.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_1005, CType(1005, Short))
        Me._fiumi_1005.Location = New System.Drawing.Point(0, 0)
        Me._fiumi_1005.Name = "_fiumi_1005"
        Me._fiumi_1005.Size = New System.Drawing.Size(28, 28)
        Me._fiumi_1005.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1005.TabIndex = 106
        Me._fiumi_1005.TabStop = False
        Me._fiumi_1005.Visible = False
        Me._fiumi_1003.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_1003.Image = CType(resources.GetObject("_fiumi_1003.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_1003, CType(1003, Short))
        Me._fiumi_1003.Location = New System.Drawing.Point(0, 0)
        Me._fiumi_1003.Name = "_fiumi_1003"
        Me._fiumi_1003.Size = New System.Drawing.Size(46, 28)
        Me._fiumi_1003.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1003.TabIndex = 107
        Me._fiumi_1003.TabStop = False
        Me._fiumi_1003.Visible = False
        Me._fiumi_1004.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_1004.Image = CType(resources.GetObject("_fiumi_1004.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_1004, CType(1004, Short))
        Me._fiumi_1004.Location = New System.Drawing.Point(0, 0)
        Me._fiumi_1004.Name = "_fiumi_1004"
        Me._fiumi_1004.Size = New System.Drawing.Size(56, 28)
        Me._fiumi_1004.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1004.TabIndex = 108
        Me._fiumi_1004.TabStop = False
        Me._fiumi_1004.Visible = False
        Me.StatusLabel7.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabels.SetIndex(Me.StatusLabel7, CType(7, Short))
        Me.StatusLabel7.Location = New System.Drawing.Point(477, 504)
        Me.StatusLabel7.Name = "_fn_7"
        Me.StatusLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel7.Size = New System.Drawing.Size(153, 22)
        Me.StatusLabel7.TabIndex = 71
        Me.StatusLabel7.Visible = False
        Me._quadri_100.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_100, CType(100, Short))
        Me._quadri_100.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_100.Name = "_quadri_100"
        Me._quadri_100.Size = New System.Drawing.Size(5, 5)
        Me._quadri_100.TabIndex = 109
        Me._quadri_100.TabStop = False
        Me._quadri_99.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_99, CType(99, Short))
        Me._quadri_99.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_99.Name = "_quadri_99"
        Me._quadri_99.Size = New System.Drawing.Size(5, 5)
        Me._quadri_99.TabIndex = 110
        Me._quadri_99.TabStop = False
        Me._quadri_98.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_98, CType(98, Short))
        Me._quadri_98.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_98.Name = "_quadri_98"
        Me._quadri_98.Size = New System.Drawing.Size(5, 5)
        Me._quadri_98.TabIndex = 111
        Me._quadri_98.TabStop = False
        Me._quadri_97.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_97, CType(97, Short))
        Me._quadri_97.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_97.Name = "_quadri_97"
        Me._quadri_97.Size = New System.Drawing.Size(5, 5)
        Me._quadri_97.TabIndex = 112
        Me._quadri_97.TabStop = False
        Me._quadri_96.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_96, CType(96, Short))
        Me._quadri_96.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_96.Name = "_quadri_96"
        Me._quadri_96.Size = New System.Drawing.Size(5, 5)
        Me._quadri_96.TabIndex = 113
        Me._quadri_96.TabStop = False
        Me._quadri_95.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_95, CType(95, Short))
        Me._quadri_95.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_95.Name = "_quadri_95"
        Me._quadri_95.Size = New System.Drawing.Size(5, 5)
        Me._quadri_95.TabIndex = 114
        Me._quadri_95.TabStop = False
        Me._quadri_94.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_94, CType(94, Short))
        Me._quadri_94.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_94.Name = "_quadri_94"
        Me._quadri_94.Size = New System.Drawing.Size(5, 5)
        Me._quadri_94.TabIndex = 115
        Me._quadri_94.TabStop = False
        Me._quadri_93.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_93, CType(93, Short))
        Me._quadri_93.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_93.Name = "_quadri_93"
        Me._quadri_93.Size = New System.Drawing.Size(5, 5)
        Me._quadri_93.TabIndex = 116
        Me._quadri_93.TabStop = False
        Me._quadri_92.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_92, CType(92, Short))
        Me._quadri_92.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_92.Name = "_quadri_92"
        Me._quadri_92.Size = New System.Drawing.Size(5, 5)
        Me._quadri_92.TabIndex = 117
        Me._quadri_92.TabStop = False
        Me._quadri_91.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_91, CType(91, Short))
        Me._quadri_91.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_91.Name = "_quadri_91"
        Me._quadri_91.Size = New System.Drawing.Size(5, 5)
        Me._quadri_91.TabIndex = 118
        Me._quadri_91.TabStop = False
        Me._quadri_90.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_90, CType(90, Short))
        Me._quadri_90.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_90.Name = "_quadri_90"
        Me._quadri_90.Size = New System.Drawing.Size(5, 5)
        Me._quadri_90.TabIndex = 119
        Me._quadri_90.TabStop = False
        Me._quadri_89.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_89, CType(89, Short))
        Me._quadri_89.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_89.Name = "_quadri_89"
        Me._quadri_89.Size = New System.Drawing.Size(5, 5)
        Me._quadri_89.TabIndex = 120
        Me._quadri_89.TabStop = False
        Me._quadri_88.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_88, CType(88, Short))
        Me._quadri_88.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_88.Name = "_quadri_88"
        Me._quadri_88.Size = New System.Drawing.Size(5, 5)
        Me._quadri_88.TabIndex = 121
        Me._quadri_88.TabStop = False
        Me._quadri_87.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_87, CType(87, Short))
        Me._quadri_87.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_87.Name = "_quadri_87"
        Me._quadri_87.Size = New System.Drawing.Size(5, 5)
        Me._quadri_87.TabIndex = 122
        Me._quadri_87.TabStop = False
        Me._quadri_86.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_86, CType(86, Short))
        Me._quadri_86.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_86.Name = "_quadri_86"
        Me._quadri_86.Size = New System.Drawing.Size(5, 5)
        Me._quadri_86.TabIndex = 123
        Me._quadri_86.TabStop = False
        Me._quadri_85.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_85, CType(85, Short))
        Me._quadri_85.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_85.Name = "_quadri_85"
        Me._quadri_85.Size = New System.Drawing.Size(5, 5)
        Me._quadri_85.TabIndex = 124
        Me._quadri_85.TabStop = False
        Me._quadri_84.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_84, CType(84, Short))
        Me._quadri_84.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_84.Name = "_quadri_84"
        Me._quadri_84.Size = New System.Drawing.Size(5, 5)
        Me._quadri_84.TabIndex = 125
        Me._quadri_84.TabStop = False
        Me._quadri_83.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_83, CType(83, Short))
        Me._quadri_83.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_83.Name = "_quadri_83"
        Me._quadri_83.Size = New System.Drawing.Size(5, 5)
        Me._quadri_83.TabIndex = 126
        Me._quadri_83.TabStop = False
        Me._quadri_82.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_82, CType(82, Short))
        Me._quadri_82.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_82.Name = "_quadri_82"
        Me._quadri_82.Size = New System.Drawing.Size(5, 5)
        Me._quadri_82.TabIndex = 127
        Me._quadri_82.TabStop = False
        Me._quadri_81.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_81, CType(81, Short))
        Me._quadri_81.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_81.Name = "_quadri_81"
        Me._quadri_81.Size = New System.Drawing.Size(5, 5)
        Me._quadri_81.TabIndex = 128
        Me._quadri_81.TabStop = False
        Me._quadri_80.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_80, CType(80, Short))
        Me._quadri_80.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_80.Name = "_quadri_80"
        Me._quadri_80.Size = New System.Drawing.Size(5, 5)
        Me._quadri_80.TabIndex = 129
        Me._quadri_80.TabStop = False
        Me._quadri_79.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_79, CType(79, Short))
        Me._quadri_79.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_79.Name = "_quadri_79"
        Me._quadri_79.Size = New System.Drawing.Size(5, 5)
        Me._quadri_79.TabIndex = 130
        Me._quadri_79.TabStop = False
        Me._quadri_78.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_78, CType(78, Short))
        Me._quadri_78.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_78.Name = "_quadri_78"
        Me._quadri_78.Size = New System.Drawing.Size(5, 5)
        Me._quadri_78.TabIndex = 131
        Me._quadri_78.TabStop = False
        Me._quadri_77.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_77, CType(77, Short))
        Me._quadri_77.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_77.Name = "_quadri_77"
        Me._quadri_77.Size = New System.Drawing.Size(5, 5)
        Me._quadri_77.TabIndex = 132
        Me._quadri_77.TabStop = False
        Me._quadri_76.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_76, CType(76, Short))
        Me._quadri_76.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_76.Name = "_quadri_76"
        Me._quadri_76.Size = New System.Drawing.Size(5, 5)
        Me._quadri_76.TabIndex = 133
        Me._quadri_76.TabStop = False
        Me._quadri_75.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_75, CType(75, Short))
        Me._quadri_75.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_75.Name = "_quadri_75"
        Me._quadri_75.Size = New System.Drawing.Size(5, 5)
        Me._quadri_75.TabIndex = 134
        Me._quadri_75.TabStop = False
        Me._quadri_74.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_74, CType(74, Short))
        Me._quadri_74.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_74.Name = "_quadri_74"
        Me._quadri_74.Size = New System.Drawing.Size(5, 5)
        Me._quadri_74.TabIndex = 135
        Me._quadri_74.TabStop = False
        Me._quadri_73.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_73, CType(73, Short))
        Me._quadri_73.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_73.Name = "_quadri_73"
        Me._quadri_73.Size = New System.Drawing.Size(5, 5)
        Me._quadri_73.TabIndex = 136
        Me._quadri_73.TabStop = False
        Me._quadri_72.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_72, CType(72, Short))
        Me._quadri_72.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_72.Name = "_quadri_72"
        Me._quadri_72.Size = New System.Drawing.Size(5, 5)
        Me._quadri_72.TabIndex = 137
        Me._quadri_72.TabStop = False
        Me._quadri_71.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_71, CType(71, Short))
        Me._quadri_71.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_71.Name = "_quadri_71"
        Me._quadri_71.Size = New System.Drawing.Size(5, 5)
        Me._quadri_71.TabIndex = 138
        Me._quadri_71.TabStop = False
        Me._quadri_70.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_70, CType(70, Short))
        Me._quadri_70.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_70.Name = "_quadri_70"
        Me._quadri_70.Size = New System.Drawing.Size(5, 5)
        Me._quadri_70.TabIndex = 139
        Me._quadri_70.TabStop = False
        Me._quadri_69.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_69, CType(69, Short))
        Me._quadri_69.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_69.Name = "_quadri_69"
        Me._quadri_69.Size = New System.Drawing.Size(5, 5)
        Me._quadri_69.TabIndex = 140
        Me._quadri_69.TabStop = False
        Me._quadri_68.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_68, CType(68, Short))
        Me._quadri_68.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_68.Name = "_quadri_68"
        Me._quadri_68.Size = New System.Drawing.Size(5, 5)
        Me._quadri_68.TabIndex = 141
        Me._quadri_68.TabStop = False
        Me._quadri_67.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_67, CType(67, Short))
        Me._quadri_67.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_67.Name = "_quadri_67"
        Me._quadri_67.Size = New System.Drawing.Size(5, 5)
        Me._quadri_67.TabIndex = 142
        Me._quadri_67.TabStop = False
        Me._quadri_66.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_66, CType(66, Short))
        Me._quadri_66.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_66.Name = "_quadri_66"
        Me._quadri_66.Size = New System.Drawing.Size(5, 5)
        Me._quadri_66.TabIndex = 143
        Me._quadri_66.TabStop = False
        Me._quadri_65.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_65, CType(65, Short))
        Me._quadri_65.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_65.Name = "_quadri_65"
        Me._quadri_65.Size = New System.Drawing.Size(5, 5)
        Me._quadri_65.TabIndex = 144
        Me._quadri_65.TabStop = False
        Me._quadri_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_64, CType(64, Short))
        Me._quadri_64.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_64.Name = "_quadri_64"
        Me._quadri_64.Size = New System.Drawing.Size(5, 5)
        Me._quadri_64.TabIndex = 145
        Me._quadri_64.TabStop = False
        Me._quadri_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_63, CType(63, Short))
        Me._quadri_63.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_63.Name = "_quadri_63"
        Me._quadri_63.Size = New System.Drawing.Size(5, 5)
        Me._quadri_63.TabIndex = 146
        Me._quadri_63.TabStop = False
        Me._quadri_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_62, CType(62, Short))
        Me._quadri_62.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_62.Name = "_quadri_62"
        Me._quadri_62.Size = New System.Drawing.Size(5, 5)
        Me._quadri_62.TabIndex = 147
        Me._quadri_62.TabStop = False
        Me._quadri_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_61, CType(61, Short))
        Me._quadri_61.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_61.Name = "_quadri_61"
        Me._quadri_61.Size = New System.Drawing.Size(5, 5)
        Me._quadri_61.TabIndex = 148
        Me._quadri_61.TabStop = False
        Me._quadri_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_60, CType(60, Short))
        Me._quadri_60.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_60.Name = "_quadri_60"
        Me._quadri_60.Size = New System.Drawing.Size(5, 5)
        Me._quadri_60.TabIndex = 149
        Me._quadri_60.TabStop = False
        Me._quadri_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_59, CType(59, Short))
        Me._quadri_59.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_59.Name = "_quadri_59"
        Me._quadri_59.Size = New System.Drawing.Size(5, 5)
        Me._quadri_59.TabIndex = 150
        Me._quadri_59.TabStop = False
        Me._quadri_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_58, CType(58, Short))
        Me._quadri_58.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_58.Name = "_quadri_58"
        Me._quadri_58.Size = New System.Drawing.Size(5, 5)
        Me._quadri_58.TabIndex = 151
        Me._quadri_58.TabStop = False
        Me._quadri_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_57, CType(57, Short))
        Me._quadri_57.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_57.Name = "_quadri_57"
        Me._quadri_57.Size = New System.Drawing.Size(5, 5)
        Me._quadri_57.TabIndex = 152
        Me._quadri_57.TabStop = False
        Me._quadri_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_56, CType(56, Short))
        Me._quadri_56.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_56.Name = "_quadri_56"
        Me._quadri_56.Size = New System.Drawing.Size(5, 5)
        Me._quadri_56.TabIndex = 153
        Me._quadri_56.TabStop = False
        Me._quadri_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_55, CType(55, Short))
        Me._quadri_55.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_55.Name = "_quadri_55"
        Me._quadri_55.Size = New System.Drawing.Size(5, 5)
        Me._quadri_55.TabIndex = 154
        Me._quadri_55.TabStop = False
        Me._quadri_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_54, CType(54, Short))
        Me._quadri_54.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_54.Name = "_quadri_54"
        Me._quadri_54.Size = New System.Drawing.Size(5, 5)
        Me._quadri_54.TabIndex = 155
        Me._quadri_54.TabStop = False
        Me._quadri_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_53, CType(53, Short))
        Me._quadri_53.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_53.Name = "_quadri_53"
        Me._quadri_53.Size = New System.Drawing.Size(5, 5)
        Me._quadri_53.TabIndex = 156
        Me._quadri_53.TabStop = False
        Me._quadri_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_52, CType(52, Short))
        Me._quadri_52.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_52.Name = "_quadri_52"
        Me._quadri_52.Size = New System.Drawing.Size(5, 5)
        Me._quadri_52.TabIndex = 157
        Me._quadri_52.TabStop = False
        Me._quadri_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_51, CType(51, Short))
        Me._quadri_51.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_51.Name = "_quadri_51"
        Me._quadri_51.Size = New System.Drawing.Size(5, 5)
        Me._quadri_51.TabIndex = 158
        Me._quadri_51.TabStop = False
        Me._quadri_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_50, CType(50, Short))
        Me._quadri_50.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_50.Name = "_quadri_50"
        Me._quadri_50.Size = New System.Drawing.Size(5, 5)
        Me._quadri_50.TabIndex = 159
        Me._quadri_50.TabStop = False
        Me._quadri_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_49, CType(49, Short))
        Me._quadri_49.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_49.Name = "_quadri_49"
        Me._quadri_49.Size = New System.Drawing.Size(5, 5)
        Me._quadri_49.TabIndex = 160
        Me._quadri_49.TabStop = False
        Me._quadri_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_48, CType(48, Short))
        Me._quadri_48.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_48.Name = "_quadri_48"
        Me._quadri_48.Size = New System.Drawing.Size(5, 5)
        Me._quadri_48.TabIndex = 161
        Me._quadri_48.TabStop = False
        Me._quadri_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_47, CType(47, Short))
        Me._quadri_47.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_47.Name = "_quadri_47"
        Me._quadri_47.Size = New System.Drawing.Size(5, 5)
        Me._quadri_47.TabIndex = 162
        Me._quadri_47.TabStop = False
        Me._quadri_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_46, CType(46, Short))
        Me._quadri_46.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_46.Name = "_quadri_46"
        Me._quadri_46.Size = New System.Drawing.Size(5, 5)
        Me._quadri_46.TabIndex = 163
        Me._quadri_46.TabStop = False
        Me._quadri_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_45, CType(45, Short))
        Me._quadri_45.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_45.Name = "_quadri_45"
        Me._quadri_45.Size = New System.Drawing.Size(5, 5)
        Me._quadri_45.TabIndex = 164
        Me._quadri_45.TabStop = False
        Me._quadri_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_44, CType(44, Short))
        Me._quadri_44.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_44.Name = "_quadri_44"
        Me._quadri_44.Size = New System.Drawing.Size(5, 5)
        Me._quadri_44.TabIndex = 165
        Me._quadri_44.TabStop = False
        Me._quadri_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_43, CType(43, Short))
        Me._quadri_43.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_43.Name = "_quadri_43"
        Me._quadri_43.Size = New System.Drawing.Size(5, 5)
        Me._quadri_43.TabIndex = 166
        Me._quadri_43.TabStop = False
        Me._quadri_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_42, CType(42, Short))
        Me._quadri_42.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_42.Name = "_quadri_42"
        Me._quadri_42.Size = New System.Drawing.Size(5, 5)
        Me._quadri_42.TabIndex = 167
        Me._quadri_42.TabStop = False
        Me._quadri_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_41, CType(41, Short))
        Me._quadri_41.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_41.Name = "_quadri_41"
        Me._quadri_41.Size = New System.Drawing.Size(5, 5)
        Me._quadri_41.TabIndex = 168
        Me._quadri_41.TabStop = False
        Me._quadri_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_40, CType(40, Short))
        Me._quadri_40.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_40.Name = "_quadri_40"
        Me._quadri_40.Size = New System.Drawing.Size(5, 5)
        Me._quadri_40.TabIndex = 169
        Me._quadri_40.TabStop = False
        Me._quadri_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_39, CType(39, Short))
        Me._quadri_39.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_39.Name = "_quadri_39"
        Me._quadri_39.Size = New System.Drawing.Size(5, 5)
        Me._quadri_39.TabIndex = 170
        Me._quadri_39.TabStop = False
        Me._quadri_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_38, CType(38, Short))
        Me._quadri_38.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_38.Name = "_quadri_38"
        Me._quadri_38.Size = New System.Drawing.Size(5, 5)
        Me._quadri_38.TabIndex = 171
        Me._quadri_38.TabStop = False
        Me._quadri_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_37, CType(37, Short))
        Me._quadri_37.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_37.Name = "_quadri_37"
        Me._quadri_37.Size = New System.Drawing.Size(5, 5)
        Me._quadri_37.TabIndex = 172
        Me._quadri_37.TabStop = False
        Me._quadri_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_36, CType(36, Short))
        Me._quadri_36.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_36.Name = "_quadri_36"
        Me._quadri_36.Size = New System.Drawing.Size(5, 5)
        Me._quadri_36.TabIndex = 173
        Me._quadri_36.TabStop = False
        Me._quadri_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_35, CType(35, Short))
        Me._quadri_35.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_35.Name = "_quadri_35"
        Me._quadri_35.Size = New System.Drawing.Size(5, 5)
        Me._quadri_35.TabIndex = 174
        Me._quadri_35.TabStop = False
        Me._quadri_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_34, CType(34, Short))
        Me._quadri_34.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_34.Name = "_quadri_34"
        Me._quadri_34.Size = New System.Drawing.Size(5, 5)
        Me._quadri_34.TabIndex = 175
        Me._quadri_34.TabStop = False
        Me._quadri_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_33, CType(33, Short))
        Me._quadri_33.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_33.Name = "_quadri_33"
        Me._quadri_33.Size = New System.Drawing.Size(5, 5)
        Me._quadri_33.TabIndex = 176
        Me._quadri_33.TabStop = False
        Me._quadri_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_32, CType(32, Short))
        Me._quadri_32.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_32.Name = "_quadri_32"
        Me._quadri_32.Size = New System.Drawing.Size(5, 5)
        Me._quadri_32.TabIndex = 177
        Me._quadri_32.TabStop = False
        Me._quadri_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_31, CType(31, Short))
        Me._quadri_31.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_31.Name = "_quadri_31"
        Me._quadri_31.Size = New System.Drawing.Size(5, 5)
        Me._quadri_31.TabIndex = 178
        Me._quadri_31.TabStop = False
        Me._quadri_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_30, CType(30, Short))
        Me._quadri_30.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_30.Name = "_quadri_30"
        Me._quadri_30.Size = New System.Drawing.Size(5, 5)
        Me._quadri_30.TabIndex = 179
        Me._quadri_30.TabStop = False
        Me._quadri_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_29, CType(29, Short))
        Me._quadri_29.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_29.Name = "_quadri_29"
        Me._quadri_29.Size = New System.Drawing.Size(5, 5)
        Me._quadri_29.TabIndex = 180
        Me._quadri_29.TabStop = False
        Me._quadri_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_28, CType(28, Short))
        Me._quadri_28.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_28.Name = "_quadri_28"
        Me._quadri_28.Size = New System.Drawing.Size(5, 5)
        Me._quadri_28.TabIndex = 181
        Me._quadri_28.TabStop = False
        Me._quadri_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_27, CType(27, Short))
        Me._quadri_27.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_27.Name = "_quadri_27"
        Me._quadri_27.Size = New System.Drawing.Size(5, 5)
        Me._quadri_27.TabIndex = 182
        Me._quadri_27.TabStop = False
        Me._quadri_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_26, CType(26, Short))
        Me._quadri_26.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_26.Name = "_quadri_26"
        Me._quadri_26.Size = New System.Drawing.Size(5, 5)
        Me._quadri_26.TabIndex = 183
        Me._quadri_26.TabStop = False
        Me._quadri_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_25, CType(25, Short))
        Me._quadri_25.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_25.Name = "_quadri_25"
        Me._quadri_25.Size = New System.Drawing.Size(5, 5)
        Me._quadri_25.TabIndex = 184
        Me._quadri_25.TabStop = False
        Me._quadri_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_24, CType(24, Short))
        Me._quadri_24.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_24.Name = "_quadri_24"
        Me._quadri_24.Size = New System.Drawing.Size(5, 5)
        Me._quadri_24.TabIndex = 185
        Me._quadri_24.TabStop = False
        Me._quadri_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_23, CType(23, Short))
        Me._quadri_23.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_23.Name = "_quadri_23"
        Me._quadri_23.Size = New System.Drawing.Size(5, 5)
        Me._quadri_23.TabIndex = 186
        Me._quadri_23.TabStop = False
        Me._quadri_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_22, CType(22, Short))
        Me._quadri_22.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_22.Name = "_quadri_22"
        Me._quadri_22.Size = New System.Drawing.Size(5, 5)
        Me._quadri_22.TabIndex = 187
        Me._quadri_22.TabStop = False
        Me._quadri_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_21, CType(21, Short))
        Me._quadri_21.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_21.Name = "_quadri_21"
        Me._quadri_21.Size = New System.Drawing.Size(5, 5)
        Me._quadri_21.TabIndex = 188
        Me._quadri_21.TabStop = False
        Me._quadri_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_20, CType(20, Short))
        Me._quadri_20.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_20.Name = "_quadri_20"
        Me._quadri_20.Size = New System.Drawing.Size(5, 5)
        Me._quadri_20.TabIndex = 189
        Me._quadri_20.TabStop = False
        Me._quadri_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_19, CType(19, Short))
        Me._quadri_19.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_19.Name = "_quadri_19"
        Me._quadri_19.Size = New System.Drawing.Size(5, 5)
        Me._quadri_19.TabIndex = 190
        Me._quadri_19.TabStop = False
        Me._quadri_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_18, CType(18, Short))
        Me._quadri_18.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_18.Name = "_quadri_18"
        Me._quadri_18.Size = New System.Drawing.Size(5, 5)
        Me._quadri_18.TabIndex = 191
        Me._quadri_18.TabStop = False
        Me._quadri_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_17, CType(17, Short))
        Me._quadri_17.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_17.Name = "_quadri_17"
        Me._quadri_17.Size = New System.Drawing.Size(5, 5)
        Me._quadri_17.TabIndex = 192
        Me._quadri_17.TabStop = False
        Me._quadri_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_16, CType(16, Short))
        Me._quadri_16.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_16.Name = "_quadri_16"
        Me._quadri_16.Size = New System.Drawing.Size(5, 5)
        Me._quadri_16.TabIndex = 193
        Me._quadri_16.TabStop = False
        Me._quadri_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_15, CType(15, Short))
        Me._quadri_15.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_15.Name = "_quadri_15"
        Me._quadri_15.Size = New System.Drawing.Size(5, 5)
        Me._quadri_15.TabIndex = 194
        Me._quadri_15.TabStop = False
        Me._quadri_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_14, CType(14, Short))
        Me._quadri_14.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_14.Name = "_quadri_14"
        Me._quadri_14.Size = New System.Drawing.Size(5, 5)
        Me._quadri_14.TabIndex = 195
        Me._quadri_14.TabStop = False
        Me._quadri_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_13, CType(13, Short))
        Me._quadri_13.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_13.Name = "_quadri_13"
        Me._quadri_13.Size = New System.Drawing.Size(5, 5)
        Me._quadri_13.TabIndex = 196
        Me._quadri_13.TabStop = False
        Me._quadri_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_12, CType(12, Short))
        Me._quadri_12.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_12.Name = "_quadri_12"
        Me._quadri_12.Size = New System.Drawing.Size(5, 5)
        Me._quadri_12.TabIndex = 197
        Me._quadri_12.TabStop = False
        Me._quadri_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_11, CType(11, Short))
        Me._quadri_11.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_11.Name = "_quadri_11"
        Me._quadri_11.Size = New System.Drawing.Size(5, 5)
        Me._quadri_11.TabIndex = 198
        Me._quadri_11.TabStop = False
        Me._quadri_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_10, CType(10, Short))
        Me._quadri_10.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_10.Name = "_quadri_10"
        Me._quadri_10.Size = New System.Drawing.Size(5, 5)
        Me._quadri_10.TabIndex = 199
        Me._quadri_10.TabStop = False
        Me._quadri_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_9, CType(9, Short))
        Me._quadri_9.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_9.Name = "_quadri_9"
        Me._quadri_9.Size = New System.Drawing.Size(5, 5)
        Me._quadri_9.TabIndex = 200
        Me._quadri_9.TabStop = False
        Me._quadri_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_8, CType(8, Short))
        Me._quadri_8.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_8.Name = "_quadri_8"
        Me._quadri_8.Size = New System.Drawing.Size(5, 5)
        Me._quadri_8.TabIndex = 201
        Me._quadri_8.TabStop = False
        Me._quadri_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_7, CType(7, Short))
        Me._quadri_7.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_7.Name = "_quadri_7"
        Me._quadri_7.Size = New System.Drawing.Size(5, 5)
        Me._quadri_7.TabIndex = 202
        Me._quadri_7.TabStop = False
        Me._quadri_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_6, CType(6, Short))
        Me._quadri_6.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_6.Name = "_quadri_6"
        Me._quadri_6.Size = New System.Drawing.Size(5, 5)
        Me._quadri_6.TabIndex = 203
        Me._quadri_6.TabStop = False
        Me._quadri_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_5, CType(5, Short))
        Me._quadri_5.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_5.Name = "_quadri_5"
        Me._quadri_5.Size = New System.Drawing.Size(5, 5)
        Me._quadri_5.TabIndex = 204
        Me._quadri_5.TabStop = False
        Me._quadri_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_4, CType(4, Short))
        Me._quadri_4.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_4.Name = "_quadri_4"
        Me._quadri_4.Size = New System.Drawing.Size(5, 5)
        Me._quadri_4.TabIndex = 205
        Me._quadri_4.TabStop = False
        Me._quadri_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_3, CType(3, Short))
        Me._quadri_3.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_3.Name = "_quadri_3"
        Me._quadri_3.Size = New System.Drawing.Size(5, 5)
        Me._quadri_3.TabIndex = 206
        Me._quadri_3.TabStop = False
        Me._quadri_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_2, CType(2, Short))
        Me._quadri_2.Location = New System.Drawing.Point(-2222, 0)
        Me._quadri_2.Name = "_quadri_2"
        Me._quadri_2.Size = New System.Drawing.Size(5, 5)
        Me._quadri_2.TabIndex = 207
        Me._quadri_2.TabStop = False
        Me._quadri_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.quadri.SetIndex(Me._quadri_1, CType(1, Short))
        Me._quadri_1.Location = New System.Drawing.Point(-6666, 0)
        Me._quadri_1.Name = "_quadri_1"
        Me._quadri_1.Size = New System.Drawing.Size(5, 5)
        Me._quadri_1.TabIndex = 208
        Me._quadri_1.TabStop = False
        Me._cuore_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_4, CType(4, Short))
        Me._cuore_4.Location = New System.Drawing.Point(80, 503)
        Me._cuore_4.Name = "_cuore_4"
        Me._cuore_4.Size = New System.Drawing.Size(17, 17)
        Me._cuore_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_4.TabIndex = 209
        Me._cuore_4.TabStop = False
        Me._cuore_4.Visible = False
        Me._cuore_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_3, CType(3, Short))
        Me._cuore_3.Location = New System.Drawing.Point(63, 503)
        Me._cuore_3.Name = "_cuore_3"
        Me._cuore_3.Size = New System.Drawing.Size(17, 17)
        Me._cuore_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_3.TabIndex = 210
        Me._cuore_3.TabStop = False
        Me._cuore_3.Visible = False
        Me._cuore_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_2, CType(2, Short))
    End Sub
End Class
