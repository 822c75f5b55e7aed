Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFiumi()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me._cuore_2.Location = New System.Drawing.Point(45, 503)
        Me._cuore_2.Name = "_cuore_2"
        Me._cuore_2.Size = New System.Drawing.Size(17, 17)
        Me._cuore_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_2.TabIndex = 211
        Me._cuore_2.TabStop = False
        Me._cuore_2.Visible = False
        Me._cuore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_1, CType(1, Short))
        Me._cuore_1.Location = New System.Drawing.Point(27, 503)
        Me._cuore_1.Name = "_cuore_1"
        Me._cuore_1.Size = New System.Drawing.Size(17, 17)
        Me._cuore_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_1.TabIndex = 212
        Me._cuore_1.TabStop = False
        Me._cuore_1.Visible = False
        Me._cuore_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cuore.SetIndex(Me._cuore_0, CType(0, Short))
        Me._cuore_0.Location = New System.Drawing.Point(10, 503)
        Me._cuore_0.Name = "_cuore_0"
        Me._cuore_0.Size = New System.Drawing.Size(26, 24)
        Me._cuore_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuore_0.TabIndex = 213
        Me._cuore_0.TabStop = False
        Me._cuor2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cuor2_3.Image = CType(resources.GetObject("_cuor2_3.Image"), System.Drawing.Image)
        Me.cuor2.SetIndex(Me._cuor2_3, CType(3, Short))
        Me._cuor2_3.Location = New System.Drawing.Point(-667, 0)
        Me._cuor2_3.Name = "_cuor2_3"
        Me._cuor2_3.Size = New System.Drawing.Size(18, 23)
        Me._cuor2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuor2_3.TabIndex = 214
        Me._cuor2_3.TabStop = False
        Me._cuor2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cuor2_2.Image = CType(resources.GetObject("_cuor2_2.Image"), System.Drawing.Image)
        Me.cuor2.SetIndex(Me._cuor2_2, CType(2, Short))
        Me._cuor2_2.Location = New System.Drawing.Point(-667, 0)
        Me._cuor2_2.Name = "_cuor2_2"
        Me._cuor2_2.Size = New System.Drawing.Size(18, 20)
        Me._cuor2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuor2_2.TabIndex = 215
        Me._cuor2_2.TabStop = False
        Me._cuor2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cuor2_1.Image = CType(resources.GetObject("_cuor2_1.Image"), System.Drawing.Image)
        Me.cuor2.SetIndex(Me._cuor2_1, CType(1, Short))
        Me._cuor2_1.Location = New System.Drawing.Point(-667, 0)
        Me._cuor2_1.Name = "_cuor2_1"
        Me._cuor2_1.Size = New System.Drawing.Size(18, 19)
        Me._cuor2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuor2_1.TabIndex = 216
        Me._cuor2_1.TabStop = False
        Me._cuor2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cuor2_0.Image = CType(resources.GetObject("_cuor2_0.Image"), System.Drawing.Image)
        Me.cuor2.SetIndex(Me._cuor2_0, CType(0, Short))
        Me._cuor2_0.Location = New System.Drawing.Point(-667, 0)
        Me._cuor2_0.Name = "_cuor2_0"
        Me._cuor2_0.Size = New System.Drawing.Size(18, 18)
        Me._cuor2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._cuor2_0.TabIndex = 217
        Me._cuor2_0.TabStop = False
        Me._fame_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HungerPictures.SetIndex(Me._fame_4, CType(4, Short))
        Me._fame_4.Location = New System.Drawing.Point(90, -56)
        Me._fame_4.Name = "_fame_4"
        Me._fame_4.Size = New System.Drawing.Size(17, 17)
        Me._fame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fame_4.TabIndex = 218
        Me._fame_4.TabStop = False
        Me._fame_4.Visible = False
        Me._fame_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HungerPictures.SetIndex(Me._fame_3, CType(3, Short))
        Me._fame_3.Location = New System.Drawing.Point(72, -56)
        Me._fame_3.Name = "_fame_3"
        Me._fame_3.Size = New System.Drawing.Size(17, 17)
        Me._fame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fame_3.TabIndex = 219
        Me._fame_3.TabStop = False
        Me._fame_3.Visible = False
        Me._fame_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HungerPictures.SetIndex(Me._fame_2, CType(2, Short))
        Me._fame_2.Location = New System.Drawing.Point(54, -56)
        Me._fame_2.Name = "_fame_2"
        Me._fame_2.Size = New System.Drawing.Size(17, 17)
        Me._fame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fame_2.TabIndex = 220
        Me._fame_2.TabStop = False
        Me._fame_2.Visible = False
        Me._fame_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HungerPictures.SetIndex(Me._fame_1, CType(1, Short))
        Me._fame_1.Location = New System.Drawing.Point(37, -56)
        Me._fame_1.Name = "_fame_1"
        Me._fame_1.Size = New System.Drawing.Size(17, 17)
        Me._fame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fame_1.TabIndex = 221
        Me._fame_1.TabStop = False
        Me._fame_1.Tag = "nonUSATO"
        Me._fame_1.Visible = False
        Me._fame_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HungerPictures.SetIndex(Me._fame_0, CType(0, Short))
        Me._fame_0.Location = New System.Drawing.Point(19, -56)
        Me._fame_0.Name = "_fame_0"
        Me._fame_0.Size = New System.Drawing.Size(17, 17)
        Me._fame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fame_0.TabIndex = 222
        Me._fame_0.TabStop = False
        Me._fame_0.Tag = "nonUSATO"
        Me._fame_0.Visible = False
        Me.StatusLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StatusLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel6.Font = New System.Drawing.Font("Rockwell", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel6.ForeColor = System.Drawing.Color.Red
        Me.StatusLabels.SetIndex(Me.StatusLabel6, CType(6, Short))
        Me.StatusLabel6.Location = New System.Drawing.Point(111, 501)
        Me.StatusLabel6.Name = "StatusLabel6"
        Me.StatusLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel6.Size = New System.Drawing.Size(39, 20)
        Me.StatusLabel6.TabIndex = 26
        Me.StatusLabel6.Text = "0"
        Me._fiumi_1002.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_1002.Image = CType(resources.GetObject("_fiumi_1002.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_1002, CType(1002, Short))
        Me._fiumi_1002.Location = New System.Drawing.Point(464, 128)
        Me._fiumi_1002.Name = "_fiumi_1002"
        Me._fiumi_1002.Size = New System.Drawing.Size(52, 24)
        Me._fiumi_1002.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1002.TabIndex = 223
        Me._fiumi_1002.TabStop = False
        Me._fiumi_1002.Visible = False
        Me._fiumi_1001.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_1001.Image = CType(resources.GetObject("_fiumi_1001.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_1001, CType(1001, Short))
        Me._fiumi_1001.Location = New System.Drawing.Point(368, 128)
        Me._fiumi_1001.Name = "_fiumi_1001"
        Me._fiumi_1001.Size = New System.Drawing.Size(52, 24)
        Me._fiumi_1001.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1001.TabIndex = 224
        Me._fiumi_1001.TabStop = False
        Me._fiumi_1001.Visible = False
        Me._fiumi_999.Cursor = System.Windows.Forms.Cursors.Default
        Me._fiumi_999.Image = CType(resources.GetObject("_fiumi_999.Image"), System.Drawing.Image)
        Me.fiumi.SetIndex(Me._fiumi_999, CType(999, Short))
        Me._fiumi_999.Location = New System.Drawing.Point(-2222, 57)
        Me._fiumi_999.Name = "_fiumi_999"
        Me._fiumi_999.Size = New System.Drawing.Size(34, 54)
        Me._fiumi_999.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_999.TabIndex = 225
        Me._fiumi_999.TabStop = False
        Me._fiumi_67.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_67, CType(67, Short))
        Me._fiumi_67.Location = New System.Drawing.Point(294, 288)
        Me._fiumi_67.Name = "_fiumi_67"
        Me._fiumi_67.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_67.TabIndex = 226
        Me._fiumi_67.TabStop = False
        Me._fiumi_67.Visible = False
        Me._fiumi_66.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_66, CType(66, Short))
        Me._fiumi_66.Location = New System.Drawing.Point(227, 5)
        Me._fiumi_66.Name = "_fiumi_66"
        Me._fiumi_66.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_66.TabIndex = 227
        Me._fiumi_66.TabStop = False
        Me._fiumi_66.Visible = False
        Me._fiumi_65.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_65, CType(65, Short))
        Me._fiumi_65.Location = New System.Drawing.Point(136, 482)
        Me._fiumi_65.Name = "_fiumi_65"
        Me._fiumi_65.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_65.TabIndex = 228
        Me._fiumi_65.TabStop = False
        Me._fiumi_65.Visible = False
        Me._fiumi_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_64, CType(64, Short))
        Me._fiumi_64.Location = New System.Drawing.Point(-16, 304)
        Me._fiumi_64.Name = "_fiumi_64"
        Me._fiumi_64.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_64.TabIndex = 229
        Me._fiumi_64.TabStop = False
        Me._fiumi_64.Visible = False
        Me._fiumi_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_63, CType(63, Short))
        Me._fiumi_63.Location = New System.Drawing.Point(16, 376)
        Me._fiumi_63.Name = "_fiumi_63"
        Me._fiumi_63.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_63.TabIndex = 230
        Me._fiumi_63.TabStop = False
        Me._fiumi_63.Visible = False
        Me._fiumi_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_62, CType(62, Short))
        Me._fiumi_62.Location = New System.Drawing.Point(88, 416)
        Me._fiumi_62.Name = "_fiumi_62"
        Me._fiumi_62.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_62.TabIndex = 231
        Me._fiumi_62.TabStop = False
        Me._fiumi_62.Visible = False
        Me._fiumi_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_61, CType(61, Short))
        Me._fiumi_61.Location = New System.Drawing.Point(248, 256)
        Me._fiumi_61.Name = "_fiumi_61"
        Me._fiumi_61.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_61.TabIndex = 232
        Me._fiumi_61.TabStop = False
        Me._fiumi_61.Visible = False
        Me._fiumi_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_60, CType(60, Short))
        Me._fiumi_60.Location = New System.Drawing.Point(467, 411)
        Me._fiumi_60.Name = "_fiumi_60"
        Me._fiumi_60.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_60.TabIndex = 233
        Me._fiumi_60.TabStop = False
        Me._fiumi_60.Visible = False
        Me._fiumi_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_59, CType(59, Short))
        Me._fiumi_59.Location = New System.Drawing.Point(452, 507)
        Me._fiumi_59.Name = "_fiumi_59"
        Me._fiumi_59.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_59.TabIndex = 234
        Me._fiumi_59.TabStop = False
        Me._fiumi_59.Visible = False
        Me._fiumi_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_58, CType(58, Short))
        Me._fiumi_58.Location = New System.Drawing.Point(360, 405)
        Me._fiumi_58.Name = "_fiumi_58"
        Me._fiumi_58.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_58.TabIndex = 235
        Me._fiumi_58.TabStop = False
        Me._fiumi_58.Visible = False
        Me._fiumi_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_57, CType(57, Short))
        Me._fiumi_57.Location = New System.Drawing.Point(634, 406)
        Me._fiumi_57.Name = "_fiumi_57"
        Me._fiumi_57.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_57.TabIndex = 236
        Me._fiumi_57.TabStop = False
        Me._fiumi_57.Visible = False
        Me._fiumi_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_56, CType(56, Short))
        Me._fiumi_56.Location = New System.Drawing.Point(576, 464)
        Me._fiumi_56.Name = "_fiumi_56"
        Me._fiumi_56.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_56.TabIndex = 237
        Me._fiumi_56.TabStop = False
        Me._fiumi_56.Visible = False
        Me._fiumi_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_55, CType(55, Short))
        Me._fiumi_55.Location = New System.Drawing.Point(500, 528)
        Me._fiumi_55.Name = "_fiumi_55"
        Me._fiumi_55.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_55.TabIndex = 238
        Me._fiumi_55.TabStop = False
        Me._fiumi_55.Visible = False
        Me._fiumi_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_54, CType(54, Short))
        Me._fiumi_54.Location = New System.Drawing.Point(747, 484)
        Me._fiumi_54.Name = "_fiumi_54"
        Me._fiumi_54.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_54.TabIndex = 239
        Me._fiumi_54.TabStop = False
        Me._fiumi_54.Visible = False
        Me._fiumi_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_53, CType(53, Short))
        Me._fiumi_53.Location = New System.Drawing.Point(728, 440)
        Me._fiumi_53.Name = "_fiumi_53"
        Me._fiumi_53.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_53.TabIndex = 240
        Me._fiumi_53.TabStop = False
        Me._fiumi_53.Visible = False
        Me._fiumi_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_52, CType(52, Short))
        Me._fiumi_52.Location = New System.Drawing.Point(580, 411)
        Me._fiumi_52.Name = "_fiumi_52"
        Me._fiumi_52.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_52.TabIndex = 241
        Me._fiumi_52.TabStop = False
        Me._fiumi_52.Visible = False
        Me._fiumi_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_51, CType(51, Short))
        Me._fiumi_51.Location = New System.Drawing.Point(220, 403)
        Me._fiumi_51.Name = "_fiumi_51"
        Me._fiumi_51.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_51.TabIndex = 242
        Me._fiumi_51.TabStop = False
        Me._fiumi_51.Visible = False
        Me._fiumi_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_50, CType(50, Short))
        Me._fiumi_50.Location = New System.Drawing.Point(327, 203)
        Me._fiumi_50.Name = "_fiumi_50"
        Me._fiumi_50.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_50.TabIndex = 243
        Me._fiumi_50.TabStop = False
        Me._fiumi_50.Visible = False
        Me._fiumi_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_49, CType(49, Short))
        Me._fiumi_49.Location = New System.Drawing.Point(394, 169)
        Me._fiumi_49.Name = "_fiumi_49"
        Me._fiumi_49.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_49.TabIndex = 244
        Me._fiumi_49.TabStop = False
        Me._fiumi_49.Visible = False
        Me._fiumi_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_48, CType(48, Short))
        Me._fiumi_48.Location = New System.Drawing.Point(410, 12)
        Me._fiumi_48.Name = "_fiumi_48"
        Me._fiumi_48.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_48.TabIndex = 245
        Me._fiumi_48.TabStop = False
        Me._fiumi_48.Visible = False
        Me._fiumi_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_47, CType(47, Short))
        Me._fiumi_47.Location = New System.Drawing.Point(370, -10)
        Me._fiumi_47.Name = "_fiumi_47"
        Me._fiumi_47.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_47.TabIndex = 246
        Me._fiumi_47.TabStop = False
        Me._fiumi_47.Visible = False
        Me._fiumi_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_46, CType(46, Short))
        Me._fiumi_46.Location = New System.Drawing.Point(336, 128)
        Me._fiumi_46.Name = "_fiumi_46"
        Me._fiumi_46.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_46.TabIndex = 247
        Me._fiumi_46.TabStop = False
        Me._fiumi_46.Visible = False
        Me._fiumi_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_45, CType(45, Short))
        Me._fiumi_45.Location = New System.Drawing.Point(768, 448)
        Me._fiumi_45.Name = "_fiumi_45"
        Me._fiumi_45.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_45.TabIndex = 248
        Me._fiumi_45.TabStop = False
        Me._fiumi_45.Visible = False
        Me._fiumi_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_44, CType(44, Short))
        Me._fiumi_44.Location = New System.Drawing.Point(760, 480)
        Me._fiumi_44.Name = "_fiumi_44"
        Me._fiumi_44.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_44.TabIndex = 249
        Me._fiumi_44.TabStop = False
        Me._fiumi_44.Visible = False
        Me._fiumi_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_43, CType(43, Short))
        Me._fiumi_43.Location = New System.Drawing.Point(728, 472)
        Me._fiumi_43.Name = "_fiumi_43"
        Me._fiumi_43.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_43.TabIndex = 250
        Me._fiumi_43.TabStop = False
        Me._fiumi_43.Visible = False
        Me._fiumi_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_42, CType(42, Short))
        Me._fiumi_42.Location = New System.Drawing.Point(704, 496)
        Me._fiumi_42.Name = "_fiumi_42"
        Me._fiumi_42.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_42.TabIndex = 251
        Me._fiumi_42.TabStop = False
        Me._fiumi_42.Visible = False
        Me._fiumi_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_41, CType(41, Short))
        Me._fiumi_41.Location = New System.Drawing.Point(672, 496)
        Me._fiumi_41.Name = "_fiumi_41"
        Me._fiumi_41.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_41.TabIndex = 252
        Me._fiumi_41.TabStop = False
        Me._fiumi_41.Visible = False
        Me._fiumi_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_40, CType(40, Short))
        Me._fiumi_40.Location = New System.Drawing.Point(640, 504)
        Me._fiumi_40.Name = "_fiumi_40"
        Me._fiumi_40.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_40.TabIndex = 253
        Me._fiumi_40.TabStop = False
        Me._fiumi_40.Visible = False
        Me._fiumi_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_39, CType(39, Short))
        Me._fiumi_39.Location = New System.Drawing.Point(616, 528)
        Me._fiumi_39.Name = "_fiumi_39"
        Me._fiumi_39.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_39.TabIndex = 254
        Me._fiumi_39.TabStop = False
        Me._fiumi_39.Visible = False
        Me._fiumi_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_38, CType(38, Short))
        Me._fiumi_38.Location = New System.Drawing.Point(584, 513)
        Me._fiumi_38.Name = "_fiumi_38"
        Me._fiumi_38.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_38.TabIndex = 255
        Me._fiumi_38.TabStop = False
        Me._fiumi_38.Visible = False
        Me._fiumi_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_37, CType(37, Short))
        Me._fiumi_37.Location = New System.Drawing.Point(552, 528)
        Me._fiumi_37.Name = "_fiumi_37"
        Me._fiumi_37.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_37.TabIndex = 256
        Me._fiumi_37.TabStop = False
        Me._fiumi_37.Visible = False
        Me._fiumi_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_36, CType(36, Short))
        Me._fiumi_36.Location = New System.Drawing.Point(528, 504)
        Me._fiumi_36.Name = "_fiumi_36"
        Me._fiumi_36.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_36.TabIndex = 257
        Me._fiumi_36.TabStop = False
        Me._fiumi_36.Visible = False
        Me._fiumi_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_35, CType(35, Short))
        Me._fiumi_35.Location = New System.Drawing.Point(520, 472)
        Me._fiumi_35.Name = "_fiumi_35"
        Me._fiumi_35.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_35.TabIndex = 258
        Me._fiumi_35.TabStop = False
        Me._fiumi_35.Visible = False
        Me._fiumi_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_34, CType(34, Short))
        Me._fiumi_34.Location = New System.Drawing.Point(488, 472)
        Me._fiumi_34.Name = "_fiumi_34"
        Me._fiumi_34.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_34.TabIndex = 259
        Me._fiumi_34.TabStop = False
        Me._fiumi_34.Visible = False
        Me._fiumi_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_33, CType(33, Short))
        Me._fiumi_33.Location = New System.Drawing.Point(480, 440)
        Me._fiumi_33.Name = "_fiumi_33"
        Me._fiumi_33.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_33.TabIndex = 260
        Me._fiumi_33.TabStop = False
        Me._fiumi_33.Visible = False
        Me._fiumi_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_32, CType(32, Short))
        Me._fiumi_32.Location = New System.Drawing.Point(448, 440)
        Me._fiumi_32.Name = "_fiumi_32"
        Me._fiumi_32.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_32.TabIndex = 261
        Me._fiumi_32.TabStop = False
        Me._fiumi_32.Visible = False
        Me._fiumi_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_31, CType(31, Short))
        Me._fiumi_31.Location = New System.Drawing.Point(440, 416)
        Me._fiumi_31.Name = "_fiumi_31"
        Me._fiumi_31.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_31.TabIndex = 262
        Me._fiumi_31.TabStop = False
        Me._fiumi_31.Visible = False
        Me._fiumi_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_30, CType(30, Short))
        Me._fiumi_30.Location = New System.Drawing.Point(408, 400)
        Me._fiumi_30.Name = "_fiumi_30"
        Me._fiumi_30.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_30.TabIndex = 263
        Me._fiumi_30.TabStop = False
        Me._fiumi_30.Visible = False
        Me._fiumi_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_29, CType(29, Short))
        Me._fiumi_29.Location = New System.Drawing.Point(376, 400)
        Me._fiumi_29.Name = "_fiumi_29"
        Me._fiumi_29.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_29.TabIndex = 264
        Me._fiumi_29.TabStop = False
        Me._fiumi_29.Visible = False
        Me._fiumi_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_28, CType(28, Short))
        Me._fiumi_28.Location = New System.Drawing.Point(344, 400)
        Me._fiumi_28.Name = "_fiumi_28"
        Me._fiumi_28.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_28.TabIndex = 265
        Me._fiumi_28.TabStop = False
        Me._fiumi_28.Visible = False
        Me._fiumi_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_27, CType(27, Short))
        Me._fiumi_27.Location = New System.Drawing.Point(312, 408)
        Me._fiumi_27.Name = "_fiumi_27"
        Me._fiumi_27.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_27.TabIndex = 266
        Me._fiumi_27.TabStop = False
        Me._fiumi_27.Visible = False
        Me._fiumi_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_26, CType(26, Short))
        Me._fiumi_26.Location = New System.Drawing.Point(280, 400)
        Me._fiumi_26.Name = "_fiumi_26"
        Me._fiumi_26.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_26.TabIndex = 267
        Me._fiumi_26.TabStop = False
        Me._fiumi_26.Visible = False
        Me._fiumi_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_25, CType(25, Short))
        Me._fiumi_25.Location = New System.Drawing.Point(248, 400)
        Me._fiumi_25.Name = "_fiumi_25"
        Me._fiumi_25.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_25.TabIndex = 268
        Me._fiumi_25.TabStop = False
        Me._fiumi_25.Visible = False
        Me._fiumi_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_24, CType(24, Short))
        Me._fiumi_24.Location = New System.Drawing.Point(224, 448)
        Me._fiumi_24.Name = "_fiumi_24"
        Me._fiumi_24.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_24.TabIndex = 269
        Me._fiumi_24.TabStop = False
        Me._fiumi_24.Visible = False
        Me._fiumi_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_23, CType(23, Short))
        Me._fiumi_23.Location = New System.Drawing.Point(224, 420)
        Me._fiumi_23.Name = "_fiumi_23"
        Me._fiumi_23.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_23.TabIndex = 270
        Me._fiumi_23.TabStop = False
        Me._fiumi_23.Visible = False
        Me._fiumi_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_22, CType(22, Short))
        Me._fiumi_22.Location = New System.Drawing.Point(200, 472)
        Me._fiumi_22.Name = "_fiumi_22"
        Me._fiumi_22.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_22.TabIndex = 271
        Me._fiumi_22.TabStop = False
        Me._fiumi_22.Visible = False
        Me._fiumi_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_21, CType(21, Short))
        Me._fiumi_21.Location = New System.Drawing.Point(195, 504)
        Me._fiumi_21.Name = "_fiumi_21"
        Me._fiumi_21.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_21.TabIndex = 272
        Me._fiumi_21.TabStop = False
        Me._fiumi_21.Visible = False
        Me._fiumi_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_20, CType(20, Short))
        Me._fiumi_20.Location = New System.Drawing.Point(186, 536)
        Me._fiumi_20.Name = "_fiumi_20"
        Me._fiumi_20.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_20.TabIndex = 273
        Me._fiumi_20.TabStop = False
        Me._fiumi_20.Visible = False
        Me._fiumi_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_19, CType(19, Short))
        Me._fiumi_19.Location = New System.Drawing.Point(159, 556)
        Me._fiumi_19.Name = "_fiumi_19"
        Me._fiumi_19.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_19.TabIndex = 274
        Me._fiumi_19.TabStop = False
        Me._fiumi_19.Visible = False
        Me._fiumi_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_18, CType(18, Short))
        Me._fiumi_18.Location = New System.Drawing.Point(128, 544)
        Me._fiumi_18.Name = "_fiumi_18"
        Me._fiumi_18.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_18.TabIndex = 275
        Me._fiumi_18.TabStop = False
        Me._fiumi_18.Visible = False
        Me._fiumi_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_17, CType(17, Short))
        Me._fiumi_17.Location = New System.Drawing.Point(97, 536)
        Me._fiumi_17.Name = "_fiumi_17"
        Me._fiumi_17.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_17.TabIndex = 276
        Me._fiumi_17.TabStop = False
        Me._fiumi_17.Visible = False
        Me._fiumi_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_16, CType(16, Short))
        Me._fiumi_16.Location = New System.Drawing.Point(70, 522)
        Me._fiumi_16.Name = "_fiumi_16"
        Me._fiumi_16.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_16.TabIndex = 277
        Me._fiumi_16.TabStop = False
        Me._fiumi_16.Visible = False
        Me._fiumi_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_15, CType(15, Short))
        Me._fiumi_15.Location = New System.Drawing.Point(40, 472)
        Me._fiumi_15.Name = "_fiumi_15"
        Me._fiumi_15.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_15.TabIndex = 278
        Me._fiumi_15.TabStop = False
        Me._fiumi_15.Visible = False
        Me._fiumi_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_14, CType(14, Short))
        Me._fiumi_14.Location = New System.Drawing.Point(16, 448)
        Me._fiumi_14.Name = "_fiumi_14"
        Me._fiumi_14.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_14.TabIndex = 279
        Me._fiumi_14.TabStop = False
        Me._fiumi_14.Visible = False
        Me._fiumi_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_13, CType(13, Short))
        Me._fiumi_13.Location = New System.Drawing.Point(0, 416)
        Me._fiumi_13.Name = "_fiumi_13"
        Me._fiumi_13.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_13.TabIndex = 280
        Me._fiumi_13.TabStop = False
        Me._fiumi_13.Visible = False
        Me._fiumi_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_12, CType(12, Short))
        Me._fiumi_12.Location = New System.Drawing.Point(-8, 384)
        Me._fiumi_12.Name = "_fiumi_12"
        Me._fiumi_12.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_12.TabIndex = 281
        Me._fiumi_12.TabStop = False
        Me._fiumi_12.Visible = False
        Me._fiumi_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_11, CType(11, Short))
        Me._fiumi_11.Location = New System.Drawing.Point(0, 352)
        Me._fiumi_11.Name = "_fiumi_11"
        Me._fiumi_11.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_11.TabIndex = 282
        Me._fiumi_11.TabStop = False
        Me._fiumi_11.Visible = False
        Me._fiumi_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_10, CType(10, Short))
        Me._fiumi_10.Location = New System.Drawing.Point(8, 320)
        Me._fiumi_10.Name = "_fiumi_10"
        Me._fiumi_10.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_10.TabIndex = 283
        Me._fiumi_10.TabStop = False
        Me._fiumi_10.Visible = False
        Me._fiumi_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_9, CType(9, Short))
        Me._fiumi_9.Location = New System.Drawing.Point(8, 288)
        Me._fiumi_9.Name = "_fiumi_9"
        Me._fiumi_9.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_9.TabIndex = 284
        Me._fiumi_9.TabStop = False
        Me._fiumi_9.Visible = False
        Me._fiumi_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_8, CType(8, Short))
        Me._fiumi_8.Location = New System.Drawing.Point(8, 256)
        Me._fiumi_8.Name = "_fiumi_8"
        Me._fiumi_8.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_8.TabIndex = 285
        Me._fiumi_8.TabStop = False
        Me._fiumi_8.Visible = False
        Me._fiumi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_7, CType(7, Short))
        Me._fiumi_7.Location = New System.Drawing.Point(8, 224)
        Me._fiumi_7.Name = "_fiumi_7"
        Me._fiumi_7.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_7.TabIndex = 286
        Me._fiumi_7.TabStop = False
        Me._fiumi_7.Visible = False
        Me._fiumi_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_6, CType(6, Short))
        Me._fiumi_6.Location = New System.Drawing.Point(0, 196)
        Me._fiumi_6.Name = "_fiumi_6"
        Me._fiumi_6.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_6.TabIndex = 287
        Me._fiumi_6.TabStop = False
        Me._fiumi_6.Visible = False
        Me._fiumi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_5, CType(5, Short))
        Me._fiumi_5.Location = New System.Drawing.Point(8, 168)
        Me._fiumi_5.Name = "_fiumi_5"
        Me._fiumi_5.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_5.TabIndex = 288
        Me._fiumi_5.TabStop = False
        Me._fiumi_5.Visible = False
        Me._fiumi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_4, CType(4, Short))
        Me._fiumi_4.Location = New System.Drawing.Point(0, 136)
        Me._fiumi_4.Name = "_fiumi_4"
        Me._fiumi_4.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_4.TabIndex = 289
        Me._fiumi_4.TabStop = False
        Me._fiumi_4.Visible = False
        Me._fiumi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_3, CType(3, Short))
        Me._fiumi_3.Location = New System.Drawing.Point(0, 104)
        Me._fiumi_3.Name = "_fiumi_3"
        Me._fiumi_3.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_3.TabIndex = 290
        Me._fiumi_3.TabStop = False
        Me._fiumi_3.Visible = False
        Me._fiumi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_2, CType(2, Short))
        Me._fiumi_2.Location = New System.Drawing.Point(0, 72)
        Me._fiumi_2.Name = "_fiumi_2"
        Me._fiumi_2.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_2.TabIndex = 291
        Me._fiumi_2.TabStop = False
        Me._fiumi_2.Visible = False
        Me._fiumi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.fiumi.SetIndex(Me._fiumi_1, CType(1, Short))
        Me._fiumi_1.Location = New System.Drawing.Point(-21, 48)
        Me._fiumi_1.Name = "_fiumi_1"
        Me._fiumi_1.Size = New System.Drawing.Size(1, 1)
        Me._fiumi_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._fiumi_1.TabIndex = 292
        Me._fiumi_1.TabStop = False
        Me._fiumi_1.Visible = False
        Me._giallo_1.BackColor = System.Drawing.Color.Yellow
        Me._giallo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._giallo_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._giallo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.giallo.SetIndex(Me._giallo_1, CType(1, Short))
        Me._giallo_1.Location = New System.Drawing.Point(18, 14)
        Me._giallo_1.Name = "_giallo_1"
        Me._giallo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._giallo_1.Size = New System.Drawing.Size(8, 18)
        Me._giallo_1.TabIndex = 68
        Me._giallo_2.BackColor = System.Drawing.Color.Yellow
        Me._giallo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._giallo_2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._giallo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.giallo.SetIndex(Me._giallo_2, CType(2, Short))
        Me._giallo_2.Location = New System.Drawing.Point(13, 19)
        Me._giallo_2.Name = "_giallo_2"
        Me._giallo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._giallo_2.Size = New System.Drawing.Size(18, 8)
        Me._giallo_2.TabIndex = 298
        Me._giallo_3.BackColor = System.Drawing.Color.Yellow
        Me._giallo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._giallo_3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._giallo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.giallo.SetIndex(Me._giallo_3, CType(3, Short))
        Me._giallo_3.Location = New System.Drawing.Point(15, 17)
        Me._giallo_3.Name = "_giallo_3"
        Me._giallo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._giallo_3.Size = New System.Drawing.Size(13, 13)
        Me._giallo_3.TabIndex = 299
        Me._sole_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._sole_4.Image = CType(resources.GetObject("_sole_4.Image"), System.Drawing.Image)
        Me.SunPictures.SetIndex(Me._sole_4, CType(4, Short))
        Me._sole_4.Location = New System.Drawing.Point(-67, 5)
        Me._sole_4.Name = "_sole_4"
        Me._sole_4.Size = New System.Drawing.Size(43, 43)
        Me._sole_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_4.TabIndex = 293
        Me._sole_4.TabStop = False
        Me._sole_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._sole_3.Image = CType(resources.GetObject("_sole_3.Image"), System.Drawing.Image)
        Me.SunPictures.SetIndex(Me._sole_3, CType(3, Short))
        Me._sole_3.Location = New System.Drawing.Point(-67, 5)
        Me._sole_3.Name = "_sole_3"
        Me._sole_3.Size = New System.Drawing.Size(43, 43)
        Me._sole_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_3.TabIndex = 294
        Me._sole_3.TabStop = False
        Me._sole_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._sole_2.Image = CType(resources.GetObject("_sole_2.Image"), System.Drawing.Image)
        Me.SunPictures.SetIndex(Me._sole_2, CType(2, Short))
        Me._sole_2.Location = New System.Drawing.Point(-67, 5)
        Me._sole_2.Name = "_sole_2"
        Me._sole_2.Size = New System.Drawing.Size(43, 43)
        Me._sole_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_2.TabIndex = 295
        Me._sole_2.TabStop = False
        Me._sole_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._sole_1.Image = CType(resources.GetObject("_sole_1.Image"), System.Drawing.Image)
        Me.SunPictures.SetIndex(Me._sole_1, CType(1, Short))
        Me._sole_1.Location = New System.Drawing.Point(0, 5)
        Me._sole_1.Name = "_sole_1"
        Me._sole_1.Size = New System.Drawing.Size(43, 43)
        Me._sole_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_1.TabIndex = 296
        Me._sole_1.TabStop = False
        Me.RowLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RowLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RowLabel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RowLabel.Location = New System.Drawing.Point(0, 23)
        Me.RowLabel.Name = "RowLabel"
        Me.RowLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowLabel.Size = New System.Drawing.Size(560, 1)
        Me.RowLabel.TabIndex = 58
        Me.RowLabel.Tag = "1.5"
        Me.RowLabel.Text = " riga "
        Me.StatusLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StatusLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusLabels.SetIndex(Me.StatusLabel5, CType(5, Short))
        Me.StatusLabel5.Location = New System.Drawing.Point(313, 0)
        Me.StatusLabel5.Name = "StatusLabel5"
        Me.StatusLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel5.Size = New System.Drawing.Size(240, 25)
        Me.StatusLabel5.TabIndex = 8
        Me.StatusLabel5.Text = "Mary Mackilllop game"
        Me.wisdom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wisdom.Cursor = System.Windows.Forms.Cursors.Default
        Me.wisdom.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wisdom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.wisdom.Location = New System.Drawing.Point(683, 527)
        Me.wisdom.Name = "wisdom"
        Me.wisdom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wisdom.Size = New System.Drawing.Size(113, 17)
        Me.wisdom.TabIndex = 7
        Me.wisdom.Text = "Reading:-  challenge"
        Me.StatusLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StatusLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusLabels.SetIndex(Me.StatusLabel4, CType(4, Short))
        Me.StatusLabel4.Location = New System.Drawing.Point(127, 522)
        Me.StatusLabel4.Name = "StatusLabel4"
        Me.StatusLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel4.Size = New System.Drawing.Size(65, 25)
        Me.StatusLabel4.TabIndex = 6
        Me.StatusLabel4.Text = "5"
        Me.StatusLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StatusLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusLabels.SetIndex(Me.StatusLabel3, CType(3, Short))
        Me.StatusLabel3.Location = New System.Drawing.Point(94, 0)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel3.Size = New System.Drawing.Size(129, 25)
        Me.StatusLabel3.TabIndex = 5
        Me.EntryBox.Location = New System.Drawing.Point(-9999, 17)
        Me.EntryBox.Name = "EntryBox"
        Me.EntryBox.Size = New System.Drawing.Size(100, 20)
        Me.EntryBox.TabIndex = 297
        Me.EntryBox.Text = ControlChars.CrLf
    End Sub
#End Region
End Class
