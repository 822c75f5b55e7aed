Partial Friend Class bf
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bf))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._botto_1000 = New System.Windows.Forms.Button()
        Me._botto_1001 = New System.Windows.Forms.Button()
        Me._botto_1002 = New System.Windows.Forms.Button()
        Me.prova = New System.Windows.Forms.Button()
        Me._botto_1003 = New System.Windows.Forms.Button()
        Me._Quit_3 = New System.Windows.Forms.Label()
        Me._Quit_4 = New System.Windows.Forms.Label()
        Me._Quit_2 = New System.Windows.Forms.Label()
        Me._colori_0 = New System.Windows.Forms.Label()
        Me._colori_1 = New System.Windows.Forms.Label()
        Me._colori_2 = New System.Windows.Forms.Label()
        Me._Quit_0 = New System.Windows.Forms.Label()
        Me._Quit_1 = New System.Windows.Forms.Label()
        Me.hunter = New System.Windows.Forms.Label()
        Me._piedi_102 = New System.Windows.Forms.Label()
        Me._piedi_101 = New System.Windows.Forms.Label()
        Me._piedi_100 = New System.Windows.Forms.Label()
        Me._piedi_99 = New System.Windows.Forms.Label()
        Me._piedi_98 = New System.Windows.Forms.Label()
        Me._piedi_97 = New System.Windows.Forms.Label()
        Me._piedi_96 = New System.Windows.Forms.Label()
        Me._piedi_95 = New System.Windows.Forms.Label()
        Me._piedi_94 = New System.Windows.Forms.Label()
        Me._piedi_93 = New System.Windows.Forms.Label()
        Me._piedi_92 = New System.Windows.Forms.Label()
        Me._piedi_91 = New System.Windows.Forms.Label()
        Me._piedi_90 = New System.Windows.Forms.Label()
        Me._piedi_89 = New System.Windows.Forms.Label()
        Me._piedi_88 = New System.Windows.Forms.Label()
        Me._piedi_87 = New System.Windows.Forms.Label()
        Me._piedi_86 = New System.Windows.Forms.Label()
        Me._piedi_85 = New System.Windows.Forms.Label()
        Me._piedi_84 = New System.Windows.Forms.Label()
        Me._piedi_83 = New System.Windows.Forms.Label()
        Me._piedi_82 = New System.Windows.Forms.Label()
        Me._piedi_81 = New System.Windows.Forms.Label()
        Me._piedi_80 = New System.Windows.Forms.Label()
        Me._piedi_79 = New System.Windows.Forms.Label()
        Me._piedi_78 = New System.Windows.Forms.Label()
        Me._piedi_77 = New System.Windows.Forms.Label()
        Me._piedi_76 = New System.Windows.Forms.Label()
        Me._piedi_75 = New System.Windows.Forms.Label()
        Me._piedi_74 = New System.Windows.Forms.Label()
        Me._piedi_73 = New System.Windows.Forms.Label()
        Me._piedi_72 = New System.Windows.Forms.Label()
        Me._piedi_71 = New System.Windows.Forms.Label()
        Me._piedi_70 = New System.Windows.Forms.Label()
        Me._piedi_69 = New System.Windows.Forms.Label()
        Me._piedi_68 = New System.Windows.Forms.Label()
        Me._piedi_67 = New System.Windows.Forms.Label()
        Me._piedi_66 = New System.Windows.Forms.Label()
        Me._piedi_65 = New System.Windows.Forms.Label()
        Me._piedi_64 = New System.Windows.Forms.Label()
        Me._piedi_63 = New System.Windows.Forms.Label()
        Me._piedi_62 = New System.Windows.Forms.Label()
        Me._piedi_61 = New System.Windows.Forms.Label()
        Me._piedi_60 = New System.Windows.Forms.Label()
        Me._piedi_59 = New System.Windows.Forms.Label()
        Me._piedi_58 = New System.Windows.Forms.Label()
        Me._piedi_57 = New System.Windows.Forms.Label()
        Me._piedi_56 = New System.Windows.Forms.Label()
        Me._piedi_55 = New System.Windows.Forms.Label()
        Me._piedi_54 = New System.Windows.Forms.Label()
        Me._piedi_53 = New System.Windows.Forms.Label()
        Me._piedi_52 = New System.Windows.Forms.Label()
        Me._piedi_51 = New System.Windows.Forms.Label()
        Me._piedi_50 = New System.Windows.Forms.Label()
        Me._piedi_49 = New System.Windows.Forms.Label()
        Me._piedi_48 = New System.Windows.Forms.Label()
        Me._piedi_47 = New System.Windows.Forms.Label()
        Me._piedi_46 = New System.Windows.Forms.Label()
        Me._piedi_45 = New System.Windows.Forms.Label()
        Me._piedi_44 = New System.Windows.Forms.Label()
        Me._piedi_43 = New System.Windows.Forms.Label()
        Me._piedi_42 = New System.Windows.Forms.Label()
        Me._piedi_41 = New System.Windows.Forms.Label()
        Me._piedi_40 = New System.Windows.Forms.Label()
        Me._piedi_39 = New System.Windows.Forms.Label()
        Me._piedi_38 = New System.Windows.Forms.Label()
        Me._piedi_37 = New System.Windows.Forms.Label()
        Me._piedi_36 = New System.Windows.Forms.Label()
        Me._piedi_35 = New System.Windows.Forms.Label()
        Me._piedi_34 = New System.Windows.Forms.Label()
        Me._piedi_33 = New System.Windows.Forms.Label()
        Me._piedi_32 = New System.Windows.Forms.Label()
        Me._piedi_31 = New System.Windows.Forms.Label()
        Me._piedi_30 = New System.Windows.Forms.Label()
        Me._piedi_29 = New System.Windows.Forms.Label()
        Me._piedi_28 = New System.Windows.Forms.Label()
        Me._piedi_27 = New System.Windows.Forms.Label()
        Me._piedi_26 = New System.Windows.Forms.Label()
        Me._piedi_25 = New System.Windows.Forms.Label()
        Me._piedi_24 = New System.Windows.Forms.Label()
        Me._piedi_23 = New System.Windows.Forms.Label()
        Me._piedi_22 = New System.Windows.Forms.Label()
        Me._piedi_21 = New System.Windows.Forms.Label()
        Me._piedi_20 = New System.Windows.Forms.Label()
        Me._piedi_19 = New System.Windows.Forms.Label()
        Me._piedi_18 = New System.Windows.Forms.Label()
        Me._piedi_17 = New System.Windows.Forms.Label()
        Me._piedi_16 = New System.Windows.Forms.Label()
        Me._piedi_15 = New System.Windows.Forms.Label()
        Me._piedi_14 = New System.Windows.Forms.Label()
        Me._piedi_13 = New System.Windows.Forms.Label()
        Me._piedi_12 = New System.Windows.Forms.Label()
        Me._piedi_11 = New System.Windows.Forms.Label()
        Me._piedi_10 = New System.Windows.Forms.Label()
        Me._piedi_9 = New System.Windows.Forms.Label()
        Me._piedi_8 = New System.Windows.Forms.Label()
        Me._piedi_7 = New System.Windows.Forms.Label()
        Me._piedi_6 = New System.Windows.Forms.Label()
        Me._piedi_5 = New System.Windows.Forms.Label()
        Me._piedi_4 = New System.Windows.Forms.Label()
        Me._piedi_3 = New System.Windows.Forms.Label()
        Me._piedi_2 = New System.Windows.Forms.Label()
        Me._piedi_1 = New System.Windows.Forms.Label()
        Me._piedi_0 = New System.Windows.Forms.Label()
        Me._linea_0 = New System.Windows.Forms.Label()
        Me._linea_1 = New System.Windows.Forms.Label()
        Me._alberi_77 = New System.Windows.Forms.PictureBox()
        Me._alberi_76 = New System.Windows.Forms.PictureBox()
        Me._alberi_75 = New System.Windows.Forms.PictureBox()
        Me._alberi_74 = New System.Windows.Forms.PictureBox()
        Me._alberi_73 = New System.Windows.Forms.PictureBox()
        Me._alberi_72 = New System.Windows.Forms.PictureBox()
        Me._alberi_71 = New System.Windows.Forms.PictureBox()
        Me._alberi_70 = New System.Windows.Forms.PictureBox()
        Me._alberi_69 = New System.Windows.Forms.PictureBox()
        Me._alberi_68 = New System.Windows.Forms.PictureBox()
        Me._alberi_67 = New System.Windows.Forms.PictureBox()
        Me._alberi_66 = New System.Windows.Forms.PictureBox()
        Me._alberi_65 = New System.Windows.Forms.PictureBox()
        Me._alberi_64 = New System.Windows.Forms.PictureBox()
        Me._alberi_63 = New System.Windows.Forms.PictureBox()
        Me._alberi_62 = New System.Windows.Forms.PictureBox()
        Me._alberi_61 = New System.Windows.Forms.PictureBox()
        Me._alberi_60 = New System.Windows.Forms.PictureBox()
        Me._alberi_59 = New System.Windows.Forms.PictureBox()
        Me._alberi_58 = New System.Windows.Forms.PictureBox()
        Me._cittA_2 = New System.Windows.Forms.Label()
        Me._piedi_103 = New System.Windows.Forms.Label()
        Me._alberi_28 = New System.Windows.Forms.PictureBox()
        Me._alberi_51 = New System.Windows.Forms.PictureBox()
        Me._cittA_0 = New System.Windows.Forms.Label()
        Me._alberi_56 = New System.Windows.Forms.PictureBox()
        Me._alberi_55 = New System.Windows.Forms.PictureBox()
        Me._alberi_54 = New System.Windows.Forms.PictureBox()
        Me._alberi_53 = New System.Windows.Forms.PictureBox()
        Me._alberi_52 = New System.Windows.Forms.PictureBox()
        Me._alberi_50 = New System.Windows.Forms.PictureBox()
        Me._alberi_49 = New System.Windows.Forms.PictureBox()
        Me._alberi_48 = New System.Windows.Forms.PictureBox()
        Me._alberi_47 = New System.Windows.Forms.PictureBox()
        Me._alberi_46 = New System.Windows.Forms.PictureBox()
        Me._alberi_45 = New System.Windows.Forms.PictureBox()
        Me._alberi_44 = New System.Windows.Forms.PictureBox()
        Me._alberi_43 = New System.Windows.Forms.PictureBox()
        Me._alberi_42 = New System.Windows.Forms.PictureBox()
        Me._alberi_41 = New System.Windows.Forms.PictureBox()
        Me._alberi_40 = New System.Windows.Forms.PictureBox()
        Me._alberi_39 = New System.Windows.Forms.PictureBox()
        Me._alberi_38 = New System.Windows.Forms.PictureBox()
        Me._alberi_37 = New System.Windows.Forms.PictureBox()
        Me._alberi_36 = New System.Windows.Forms.PictureBox()
        Me._alberi_35 = New System.Windows.Forms.PictureBox()
        Me._alberi_34 = New System.Windows.Forms.PictureBox()
        Me._alberi_33 = New System.Windows.Forms.PictureBox()
        Me._alberi_32 = New System.Windows.Forms.PictureBox()
        Me._alberi_31 = New System.Windows.Forms.PictureBox()
        Me._alberi_30 = New System.Windows.Forms.PictureBox()
        Me._alberi_29 = New System.Windows.Forms.PictureBox()
        Me._alberi_57 = New System.Windows.Forms.PictureBox()
        Me._alberi_27 = New System.Windows.Forms.PictureBox()
        Me._alberi_26 = New System.Windows.Forms.PictureBox()
        Me._alberi_25 = New System.Windows.Forms.PictureBox()
        Me._alberi_24 = New System.Windows.Forms.PictureBox()
        Me._alberi_23 = New System.Windows.Forms.PictureBox()
        Me._alberi_22 = New System.Windows.Forms.PictureBox()
        Me._alberi_21 = New System.Windows.Forms.PictureBox()
        Me._alberi_20 = New System.Windows.Forms.PictureBox()
        Me._alberi_19 = New System.Windows.Forms.PictureBox()
        Me._alberi_18 = New System.Windows.Forms.PictureBox()
        Me._alberi_17 = New System.Windows.Forms.PictureBox()
        Me._alberi_16 = New System.Windows.Forms.PictureBox()
        Me._alberi_15 = New System.Windows.Forms.PictureBox()
        Me._alberi_14 = New System.Windows.Forms.PictureBox()
        Me._alberi_13 = New System.Windows.Forms.PictureBox()
        Me._alberi_12 = New System.Windows.Forms.PictureBox()
        Me._alberi_11 = New System.Windows.Forms.PictureBox()
        Me._alberi_10 = New System.Windows.Forms.PictureBox()
        Me._alberi_9 = New System.Windows.Forms.PictureBox()
        Me._alberi_8 = New System.Windows.Forms.PictureBox()
        Me._alberi_7 = New System.Windows.Forms.PictureBox()
        Me._alberi_6 = New System.Windows.Forms.PictureBox()
        Me._alberi_5 = New System.Windows.Forms.PictureBox()
        Me._alberi_4 = New System.Windows.Forms.PictureBox()
        Me._alberi_3 = New System.Windows.Forms.PictureBox()
        Me._alberi_2 = New System.Windows.Forms.PictureBox()
        Me._alberi_1 = New System.Windows.Forms.PictureBox()
        Me._alberi_0 = New System.Windows.Forms.PictureBox()
        Me._monti_9 = New System.Windows.Forms.Label()
        Me._monti_8 = New System.Windows.Forms.Label()
        Me._cittA_1 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me._Line1_0 = New System.Windows.Forms.Label()
        Me._Line1_1 = New System.Windows.Forms.Label()
        Me._Line1_2 = New System.Windows.Forms.Label()
        Me._Line1_3 = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Quit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.alberi = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
        Me.botto = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
        Me.cittA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.colori = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.linea = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.monti = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.piedi = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.LOADING = New System.Windows.Forms.Button()
        CType(Me._alberi_77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._alberi_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.alberi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.botto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cittA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.monti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piedi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_botto_1000
        '
        Me._botto_1000.BackColor = System.Drawing.Color.Green
        Me._botto_1000.Cursor = System.Windows.Forms.Cursors.Default
        Me._botto_1000.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._botto_1000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.botto.SetIndex(Me._botto_1000, CType(1000, Short))
        Me._botto_1000.Location = New System.Drawing.Point(704, 243)
        Me._botto_1000.Name = "_botto_1000"
        Me._botto_1000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._botto_1000.Size = New System.Drawing.Size(49, 33)
        Me._botto_1000.TabIndex = 6
        Me._botto_1000.Text = "<------  "
        Me._botto_1000.UseVisualStyleBackColor = False
        '
        '_botto_1001
        '
        Me._botto_1001.BackColor = System.Drawing.Color.Green
        Me._botto_1001.Cursor = System.Windows.Forms.Cursors.Default
        Me._botto_1001.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._botto_1001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.botto.SetIndex(Me._botto_1001, CType(1001, Short))
        Me._botto_1001.Location = New System.Drawing.Point(752, 243)
        Me._botto_1001.Name = "_botto_1001"
        Me._botto_1001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._botto_1001.Size = New System.Drawing.Size(41, 33)
        Me._botto_1001.TabIndex = 5
        Me._botto_1001.Text = "----->"
        Me._botto_1001.UseVisualStyleBackColor = False
        '
        '_botto_1002
        '
        Me._botto_1002.BackColor = System.Drawing.Color.Green
        Me._botto_1002.Cursor = System.Windows.Forms.Cursors.Default
        Me._botto_1002.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._botto_1002.ForeColor = System.Drawing.SystemColors.ControlText
        Me.botto.SetIndex(Me._botto_1002, CType(1002, Short))
        Me._botto_1002.Location = New System.Drawing.Point(728, 211)
        Me._botto_1002.Name = "_botto_1002"
        Me._botto_1002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._botto_1002.Size = New System.Drawing.Size(49, 33)
        Me._botto_1002.TabIndex = 4
        Me._botto_1002.Text = "Up"
        Me._botto_1002.UseVisualStyleBackColor = False
        '
        'prova
        '
        Me.prova.BackColor = System.Drawing.SystemColors.Control
        Me.prova.Cursor = System.Windows.Forms.Cursors.Default
        Me.prova.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prova.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prova.Location = New System.Drawing.Point(272, 328)
        Me.prova.Name = "prova"
        Me.prova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prova.Size = New System.Drawing.Size(81, 57)
        Me.prova.TabIndex = 1
        Me.prova.Text = "prova"
        Me.prova.UseVisualStyleBackColor = False
        Me.prova.Visible = False
        '
        '_botto_1003
        '
        Me._botto_1003.BackColor = System.Drawing.Color.Green
        Me._botto_1003.Cursor = System.Windows.Forms.Cursors.Default
        Me._botto_1003.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._botto_1003.ForeColor = System.Drawing.SystemColors.ControlText
        Me.botto.SetIndex(Me._botto_1003, CType(1003, Short))
        Me._botto_1003.Location = New System.Drawing.Point(728, 275)
        Me._botto_1003.Name = "_botto_1003"
        Me._botto_1003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._botto_1003.Size = New System.Drawing.Size(49, 33)
        Me._botto_1003.TabIndex = 0
        Me._botto_1003.Text = "Down"
        Me._botto_1003.UseVisualStyleBackColor = False
        '
        '_Quit_3
        '
        Me._Quit_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Quit_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_3.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_3.ForeColor = System.Drawing.Color.Black
        Me.Quit.SetIndex(Me._Quit_3, CType(3, Short))
        Me._Quit_3.Location = New System.Drawing.Point(-740, 197)
        Me._Quit_3.Name = "_Quit_3"
        Me._Quit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_3.Size = New System.Drawing.Size(494, 91)
        Me._Quit_3.TabIndex = 50
        '
        '_Quit_4
        '
        Me._Quit_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Quit_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_4.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_4.ForeColor = System.Drawing.Color.Black
        Me.Quit.SetIndex(Me._Quit_4, CType(4, Short))
        Me._Quit_4.Location = New System.Drawing.Point(-733, 186)
        Me._Quit_4.Name = "_Quit_4"
        Me._Quit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_4.Size = New System.Drawing.Size(494, 23)
        Me._Quit_4.TabIndex = 74
        '
        '_Quit_2
        '
        Me._Quit_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Quit_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.SetIndex(Me._Quit_2, CType(2, Short))
        Me._Quit_2.Location = New System.Drawing.Point(534, 35)
        Me._Quit_2.Name = "_Quit_2"
        Me._Quit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_2.Size = New System.Drawing.Size(76, 19)
        Me._Quit_2.TabIndex = 119
        Me._Quit_2.Text = "Where am I?"
        '
        '_colori_0
        '
        Me._colori_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._colori_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._colori_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._colori_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.colori.SetIndex(Me._colori_0, CType(0, Short))
        Me._colori_0.Location = New System.Drawing.Point(-2222, 480)
        Me._colori_0.Name = "_colori_0"
        Me._colori_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._colori_0.Size = New System.Drawing.Size(880, 97)
        Me._colori_0.TabIndex = 8
        '
        '_colori_1
        '
        Me._colori_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._colori_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._colori_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._colori_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.colori.SetIndex(Me._colori_1, CType(1, Short))
        Me._colori_1.Location = New System.Drawing.Point(-2222, 480)
        Me._colori_1.Name = "_colori_1"
        Me._colori_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._colori_1.Size = New System.Drawing.Size(880, 97)
        Me._colori_1.TabIndex = 8
        '
        '_colori_2
        '
        Me._colori_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._colori_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._colori_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._colori_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.colori.SetIndex(Me._colori_2, CType(2, Short))
        Me._colori_2.Location = New System.Drawing.Point(-2222, 480)
        Me._colori_2.Name = "_colori_2"
        Me._colori_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._colori_2.Size = New System.Drawing.Size(880, 97)
        Me._colori_2.TabIndex = 8
        '
        '_Quit_0
        '
        Me._Quit_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._Quit_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_0.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.SetIndex(Me._Quit_0, CType(0, Short))
        Me._Quit_0.Location = New System.Drawing.Point(752, 7)
        Me._Quit_0.Name = "_Quit_0"
        Me._Quit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_0.Size = New System.Drawing.Size(40, 19)
        Me._Quit_0.TabIndex = 9
        Me._Quit_0.Text = " Quit"
        '
        '_Quit_1
        '
        Me._Quit_1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._Quit_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.SetIndex(Me._Quit_1, CType(1, Short))
        Me._Quit_1.Location = New System.Drawing.Point(534, 7)
        Me._Quit_1.Name = "_Quit_1"
        Me._Quit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_1.Size = New System.Drawing.Size(40, 19)
        Me._Quit_1.TabIndex = 19
        Me._Quit_1.Text = "Help"
        '
        'hunter
        '
        Me.hunter.BackColor = System.Drawing.Color.Transparent
        Me.hunter.Cursor = System.Windows.Forms.Cursors.Default
        Me.hunter.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hunter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hunter.Location = New System.Drawing.Point(456, 208)
        Me.hunter.Name = "hunter"
        Me.hunter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hunter.Size = New System.Drawing.Size(81, 33)
        Me.hunter.TabIndex = 116
        Me.hunter.Tag = "ò ò "
        '
        '_piedi_102
        '
        Me._piedi_102.BackColor = System.Drawing.Color.Transparent
        Me._piedi_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_102.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_102.ForeColor = System.Drawing.Color.Yellow
        Me.piedi.SetIndex(Me._piedi_102, CType(102, Short))
        Me._piedi_102.Location = New System.Drawing.Point(0, 0)
        Me._piedi_102.Name = "_piedi_102"
        Me._piedi_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_102.Size = New System.Drawing.Size(30, 15)
        Me._piedi_102.TabIndex = 115
        Me._piedi_102.Text = "Click here"
        '
        '_piedi_101
        '
        Me._piedi_101.BackColor = System.Drawing.Color.Transparent
        Me._piedi_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_101.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_101.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_101, CType(101, Short))
        Me._piedi_101.Location = New System.Drawing.Point(0, 0)
        Me._piedi_101.Name = "_piedi_101"
        Me._piedi_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_101.Size = New System.Drawing.Size(34, 103)
        Me._piedi_101.TabIndex = 114
        Me._piedi_101.Text = "."
        '
        '_piedi_100
        '
        Me._piedi_100.BackColor = System.Drawing.Color.Transparent
        Me._piedi_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_100.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_100.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_100, CType(100, Short))
        Me._piedi_100.Location = New System.Drawing.Point(0, 0)
        Me._piedi_100.Name = "_piedi_100"
        Me._piedi_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_100.Size = New System.Drawing.Size(34, 103)
        Me._piedi_100.TabIndex = 113
        Me._piedi_100.Text = "."
        '
        '_piedi_99
        '
        Me._piedi_99.BackColor = System.Drawing.Color.Transparent
        Me._piedi_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_99.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_99.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_99, CType(99, Short))
        Me._piedi_99.Location = New System.Drawing.Point(0, 0)
        Me._piedi_99.Name = "_piedi_99"
        Me._piedi_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_99.Size = New System.Drawing.Size(34, 103)
        Me._piedi_99.TabIndex = 112
        Me._piedi_99.Text = "."
        '
        '_piedi_98
        '
        Me._piedi_98.BackColor = System.Drawing.Color.Transparent
        Me._piedi_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_98.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_98.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_98, CType(98, Short))
        Me._piedi_98.Location = New System.Drawing.Point(0, 0)
        Me._piedi_98.Name = "_piedi_98"
        Me._piedi_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_98.Size = New System.Drawing.Size(34, 103)
        Me._piedi_98.TabIndex = 111
        Me._piedi_98.Text = "."
        '
        '_piedi_97
        '
        Me._piedi_97.BackColor = System.Drawing.Color.Transparent
        Me._piedi_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_97.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_97.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_97, CType(97, Short))
        Me._piedi_97.Location = New System.Drawing.Point(0, 0)
        Me._piedi_97.Name = "_piedi_97"
        Me._piedi_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_97.Size = New System.Drawing.Size(34, 103)
        Me._piedi_97.TabIndex = 110
        Me._piedi_97.Text = "."
        '
        '_piedi_96
        '
        Me._piedi_96.BackColor = System.Drawing.Color.Transparent
        Me._piedi_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_96.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_96.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_96, CType(96, Short))
        Me._piedi_96.Location = New System.Drawing.Point(0, 0)
        Me._piedi_96.Name = "_piedi_96"
        Me._piedi_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_96.Size = New System.Drawing.Size(34, 103)
        Me._piedi_96.TabIndex = 109
        Me._piedi_96.Text = "."
        '
        '_piedi_95
        '
        Me._piedi_95.BackColor = System.Drawing.Color.Transparent
        Me._piedi_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_95.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_95.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_95, CType(95, Short))
        Me._piedi_95.Location = New System.Drawing.Point(0, 0)
        Me._piedi_95.Name = "_piedi_95"
        Me._piedi_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_95.Size = New System.Drawing.Size(34, 103)
        Me._piedi_95.TabIndex = 108
        Me._piedi_95.Text = "."
        '
        '_piedi_94
        '
        Me._piedi_94.BackColor = System.Drawing.Color.Transparent
        Me._piedi_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_94.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_94.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_94, CType(94, Short))
        Me._piedi_94.Location = New System.Drawing.Point(0, 0)
        Me._piedi_94.Name = "_piedi_94"
        Me._piedi_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_94.Size = New System.Drawing.Size(34, 103)
        Me._piedi_94.TabIndex = 107
        Me._piedi_94.Text = "."
        '
        '_piedi_93
        '
        Me._piedi_93.BackColor = System.Drawing.Color.Transparent
        Me._piedi_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_93.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_93.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_93, CType(93, Short))
        Me._piedi_93.Location = New System.Drawing.Point(0, 0)
        Me._piedi_93.Name = "_piedi_93"
        Me._piedi_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_93.Size = New System.Drawing.Size(34, 103)
        Me._piedi_93.TabIndex = 106
        Me._piedi_93.Text = "."
        '
        '_piedi_92
        '
        Me._piedi_92.BackColor = System.Drawing.Color.Transparent
        Me._piedi_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_92.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_92.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_92, CType(92, Short))
        Me._piedi_92.Location = New System.Drawing.Point(0, 0)
        Me._piedi_92.Name = "_piedi_92"
        Me._piedi_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_92.Size = New System.Drawing.Size(34, 103)
        Me._piedi_92.TabIndex = 105
        Me._piedi_92.Text = "."
        '
        '_piedi_91
        '
        Me._piedi_91.BackColor = System.Drawing.Color.Transparent
        Me._piedi_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_91.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_91.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_91, CType(91, Short))
        Me._piedi_91.Location = New System.Drawing.Point(0, 0)
        Me._piedi_91.Name = "_piedi_91"
        Me._piedi_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_91.Size = New System.Drawing.Size(34, 103)
        Me._piedi_91.TabIndex = 104
        Me._piedi_91.Text = "."
        '
        '_piedi_90
        '
        Me._piedi_90.BackColor = System.Drawing.Color.Transparent
        Me._piedi_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_90.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_90.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_90, CType(90, Short))
        Me._piedi_90.Location = New System.Drawing.Point(0, 0)
        Me._piedi_90.Name = "_piedi_90"
        Me._piedi_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_90.Size = New System.Drawing.Size(34, 103)
        Me._piedi_90.TabIndex = 103
        Me._piedi_90.Text = "."
        '
        '_piedi_89
        '
        Me._piedi_89.BackColor = System.Drawing.Color.Transparent
        Me._piedi_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_89.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_89.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_89, CType(89, Short))
        Me._piedi_89.Location = New System.Drawing.Point(0, 0)
        Me._piedi_89.Name = "_piedi_89"
        Me._piedi_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_89.Size = New System.Drawing.Size(34, 103)
        Me._piedi_89.TabIndex = 102
        Me._piedi_89.Text = "."
        '
        '_piedi_88
        '
        Me._piedi_88.BackColor = System.Drawing.Color.Transparent
        Me._piedi_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_88.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_88.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_88, CType(88, Short))
        Me._piedi_88.Location = New System.Drawing.Point(0, 0)
        Me._piedi_88.Name = "_piedi_88"
        Me._piedi_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_88.Size = New System.Drawing.Size(34, 103)
        Me._piedi_88.TabIndex = 101
        Me._piedi_88.Text = "."
        '
        '_piedi_87
        '
        Me._piedi_87.BackColor = System.Drawing.Color.Transparent
        Me._piedi_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_87.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_87.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_87, CType(87, Short))
        Me._piedi_87.Location = New System.Drawing.Point(0, 0)
        Me._piedi_87.Name = "_piedi_87"
        Me._piedi_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_87.Size = New System.Drawing.Size(34, 103)
        Me._piedi_87.TabIndex = 100
        Me._piedi_87.Text = "."
        '
        '_piedi_86
        '
        Me._piedi_86.BackColor = System.Drawing.Color.Transparent
        Me._piedi_86.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_86.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_86.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_86, CType(86, Short))
        Me._piedi_86.Location = New System.Drawing.Point(0, 0)
        Me._piedi_86.Name = "_piedi_86"
        Me._piedi_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_86.Size = New System.Drawing.Size(34, 103)
        Me._piedi_86.TabIndex = 99
        Me._piedi_86.Text = "."
        '
        '_piedi_85
        '
        Me._piedi_85.BackColor = System.Drawing.Color.Transparent
        Me._piedi_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_85.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_85.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_85, CType(85, Short))
        Me._piedi_85.Location = New System.Drawing.Point(0, 0)
        Me._piedi_85.Name = "_piedi_85"
        Me._piedi_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_85.Size = New System.Drawing.Size(34, 103)
        Me._piedi_85.TabIndex = 98
        Me._piedi_85.Text = "."
        '
        '_piedi_84
        '
        Me._piedi_84.BackColor = System.Drawing.Color.Transparent
        Me._piedi_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_84.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_84.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_84, CType(84, Short))
        Me._piedi_84.Location = New System.Drawing.Point(0, 0)
        Me._piedi_84.Name = "_piedi_84"
        Me._piedi_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_84.Size = New System.Drawing.Size(34, 103)
        Me._piedi_84.TabIndex = 97
        Me._piedi_84.Text = "."
        '
        '_piedi_83
        '
        Me._piedi_83.BackColor = System.Drawing.Color.Transparent
        Me._piedi_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_83.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_83.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_83, CType(83, Short))
        Me._piedi_83.Location = New System.Drawing.Point(0, 0)
        Me._piedi_83.Name = "_piedi_83"
        Me._piedi_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_83.Size = New System.Drawing.Size(34, 103)
        Me._piedi_83.TabIndex = 96
        Me._piedi_83.Text = "."
        '
        '_piedi_82
        '
        Me._piedi_82.BackColor = System.Drawing.Color.Transparent
        Me._piedi_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_82.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_82.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_82, CType(82, Short))
        Me._piedi_82.Location = New System.Drawing.Point(0, 0)
        Me._piedi_82.Name = "_piedi_82"
        Me._piedi_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_82.Size = New System.Drawing.Size(34, 103)
        Me._piedi_82.TabIndex = 95
        Me._piedi_82.Text = "."
        '
        '_piedi_81
        '
        Me._piedi_81.BackColor = System.Drawing.Color.Transparent
        Me._piedi_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_81.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_81.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_81, CType(81, Short))
        Me._piedi_81.Location = New System.Drawing.Point(0, 0)
        Me._piedi_81.Name = "_piedi_81"
        Me._piedi_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_81.Size = New System.Drawing.Size(34, 103)
        Me._piedi_81.TabIndex = 94
        Me._piedi_81.Text = "."
        '
        '_piedi_80
        '
        Me._piedi_80.BackColor = System.Drawing.Color.Transparent
        Me._piedi_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_80.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_80.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_80, CType(80, Short))
        Me._piedi_80.Location = New System.Drawing.Point(0, 0)
        Me._piedi_80.Name = "_piedi_80"
        Me._piedi_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_80.Size = New System.Drawing.Size(34, 103)
        Me._piedi_80.TabIndex = 93
        Me._piedi_80.Text = "."
        '
        '_piedi_79
        '
        Me._piedi_79.BackColor = System.Drawing.Color.Transparent
        Me._piedi_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_79.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_79.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_79, CType(79, Short))
        Me._piedi_79.Location = New System.Drawing.Point(0, 0)
        Me._piedi_79.Name = "_piedi_79"
        Me._piedi_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_79.Size = New System.Drawing.Size(34, 103)
        Me._piedi_79.TabIndex = 92
        Me._piedi_79.Text = "."
        '
        '_piedi_78
        '
        Me._piedi_78.BackColor = System.Drawing.Color.Transparent
        Me._piedi_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_78.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_78.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_78, CType(78, Short))
        Me._piedi_78.Location = New System.Drawing.Point(0, 0)
        Me._piedi_78.Name = "_piedi_78"
        Me._piedi_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_78.Size = New System.Drawing.Size(34, 103)
        Me._piedi_78.TabIndex = 91
        Me._piedi_78.Text = "."
        '
        '_piedi_77
        '
        Me._piedi_77.BackColor = System.Drawing.Color.Transparent
        Me._piedi_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_77.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_77.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_77, CType(77, Short))
        Me._piedi_77.Location = New System.Drawing.Point(0, 0)
        Me._piedi_77.Name = "_piedi_77"
        Me._piedi_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_77.Size = New System.Drawing.Size(34, 103)
        Me._piedi_77.TabIndex = 90
        Me._piedi_77.Text = "."
        '
        '_piedi_76
        '
        Me._piedi_76.BackColor = System.Drawing.Color.Transparent
        Me._piedi_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_76.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_76.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_76, CType(76, Short))
        Me._piedi_76.Location = New System.Drawing.Point(0, 0)
        Me._piedi_76.Name = "_piedi_76"
        Me._piedi_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_76.Size = New System.Drawing.Size(34, 103)
        Me._piedi_76.TabIndex = 89
        Me._piedi_76.Text = "."
        '
        '_piedi_75
        '
        Me._piedi_75.BackColor = System.Drawing.Color.Transparent
        Me._piedi_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_75.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_75.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_75, CType(75, Short))
        Me._piedi_75.Location = New System.Drawing.Point(0, 0)
        Me._piedi_75.Name = "_piedi_75"
        Me._piedi_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_75.Size = New System.Drawing.Size(34, 103)
        Me._piedi_75.TabIndex = 88
        Me._piedi_75.Text = "."
        '
        '_piedi_74
        '
        Me._piedi_74.BackColor = System.Drawing.Color.Transparent
        Me._piedi_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_74.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_74.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_74, CType(74, Short))
        Me._piedi_74.Location = New System.Drawing.Point(0, 0)
        Me._piedi_74.Name = "_piedi_74"
        Me._piedi_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_74.Size = New System.Drawing.Size(34, 103)
        Me._piedi_74.TabIndex = 87
        Me._piedi_74.Text = "."
        '
        '_piedi_73
        '
        Me._piedi_73.BackColor = System.Drawing.Color.Transparent
        Me._piedi_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_73.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_73.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_73, CType(73, Short))
        Me._piedi_73.Location = New System.Drawing.Point(0, 0)
        Me._piedi_73.Name = "_piedi_73"
        Me._piedi_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_73.Size = New System.Drawing.Size(34, 103)
        Me._piedi_73.TabIndex = 86
        Me._piedi_73.Text = "."
        '
        '_piedi_72
        '
        Me._piedi_72.BackColor = System.Drawing.Color.Transparent
        Me._piedi_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_72.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_72.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_72, CType(72, Short))
        Me._piedi_72.Location = New System.Drawing.Point(0, 0)
        Me._piedi_72.Name = "_piedi_72"
        Me._piedi_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_72.Size = New System.Drawing.Size(34, 103)
        Me._piedi_72.TabIndex = 85
        Me._piedi_72.Text = "."
        '
        '_piedi_71
        '
        Me._piedi_71.BackColor = System.Drawing.Color.Transparent
        Me._piedi_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_71.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_71.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_71, CType(71, Short))
        Me._piedi_71.Location = New System.Drawing.Point(0, 0)
        Me._piedi_71.Name = "_piedi_71"
        Me._piedi_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_71.Size = New System.Drawing.Size(34, 103)
        Me._piedi_71.TabIndex = 84
        Me._piedi_71.Text = "."
        '
        '_piedi_70
        '
        Me._piedi_70.BackColor = System.Drawing.Color.Transparent
        Me._piedi_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_70.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_70.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_70, CType(70, Short))
        Me._piedi_70.Location = New System.Drawing.Point(0, 0)
        Me._piedi_70.Name = "_piedi_70"
        Me._piedi_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_70.Size = New System.Drawing.Size(34, 103)
        Me._piedi_70.TabIndex = 83
        Me._piedi_70.Text = "."
        '
        '_piedi_69
        '
        Me._piedi_69.BackColor = System.Drawing.Color.Transparent
        Me._piedi_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_69.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_69.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_69, CType(69, Short))
        Me._piedi_69.Location = New System.Drawing.Point(0, 0)
        Me._piedi_69.Name = "_piedi_69"
        Me._piedi_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_69.Size = New System.Drawing.Size(34, 103)
        Me._piedi_69.TabIndex = 82
        Me._piedi_69.Text = "."
        '
        '_piedi_68
        '
        Me._piedi_68.BackColor = System.Drawing.Color.Transparent
        Me._piedi_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_68.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_68.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_68, CType(68, Short))
        Me._piedi_68.Location = New System.Drawing.Point(0, 0)
        Me._piedi_68.Name = "_piedi_68"
        Me._piedi_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_68.Size = New System.Drawing.Size(34, 103)
        Me._piedi_68.TabIndex = 81
        Me._piedi_68.Text = "."
        '
        '_piedi_67
        '
        Me._piedi_67.BackColor = System.Drawing.Color.Transparent
        Me._piedi_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_67.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_67.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_67, CType(67, Short))
        Me._piedi_67.Location = New System.Drawing.Point(0, 0)
        Me._piedi_67.Name = "_piedi_67"
        Me._piedi_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_67.Size = New System.Drawing.Size(34, 103)
        Me._piedi_67.TabIndex = 80
        Me._piedi_67.Text = "."
        '
        '_piedi_66
        '
        Me._piedi_66.BackColor = System.Drawing.Color.Transparent
        Me._piedi_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_66.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_66.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_66, CType(66, Short))
        Me._piedi_66.Location = New System.Drawing.Point(0, 0)
        Me._piedi_66.Name = "_piedi_66"
        Me._piedi_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_66.Size = New System.Drawing.Size(34, 103)
        Me._piedi_66.TabIndex = 79
        Me._piedi_66.Text = "."
        '
        '_piedi_65
        '
        Me._piedi_65.BackColor = System.Drawing.Color.Transparent
        Me._piedi_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_65.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_65.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_65, CType(65, Short))
        Me._piedi_65.Location = New System.Drawing.Point(0, 0)
        Me._piedi_65.Name = "_piedi_65"
        Me._piedi_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_65.Size = New System.Drawing.Size(34, 103)
        Me._piedi_65.TabIndex = 78
        Me._piedi_65.Text = "."
        '
        '_piedi_64
        '
        Me._piedi_64.BackColor = System.Drawing.Color.Transparent
        Me._piedi_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_64.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_64.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_64, CType(64, Short))
        Me._piedi_64.Location = New System.Drawing.Point(0, 0)
        Me._piedi_64.Name = "_piedi_64"
        Me._piedi_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_64.Size = New System.Drawing.Size(34, 103)
        Me._piedi_64.TabIndex = 77
        Me._piedi_64.Text = "."
        '
        '_piedi_63
        '
        Me._piedi_63.BackColor = System.Drawing.Color.Transparent
        Me._piedi_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_63.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_63.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_63, CType(63, Short))
        Me._piedi_63.Location = New System.Drawing.Point(0, 0)
        Me._piedi_63.Name = "_piedi_63"
        Me._piedi_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_63.Size = New System.Drawing.Size(34, 103)
        Me._piedi_63.TabIndex = 76
        Me._piedi_63.Text = "."
        '
        '_piedi_62
        '
        Me._piedi_62.BackColor = System.Drawing.Color.Transparent
        Me._piedi_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_62.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_62.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_62, CType(62, Short))
        Me._piedi_62.Location = New System.Drawing.Point(0, 0)
        Me._piedi_62.Name = "_piedi_62"
        Me._piedi_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_62.Size = New System.Drawing.Size(34, 103)
        Me._piedi_62.TabIndex = 75
        Me._piedi_62.Text = "."
        '
        '_piedi_61
        '
        Me._piedi_61.BackColor = System.Drawing.Color.Transparent
        Me._piedi_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_61.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_61.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_61, CType(61, Short))
        Me._piedi_61.Location = New System.Drawing.Point(0, 0)
        Me._piedi_61.Name = "_piedi_61"
        Me._piedi_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_61.Size = New System.Drawing.Size(34, 103)
        Me._piedi_61.TabIndex = 120
        Me._piedi_61.Text = "."
        '
        '_piedi_60
        '
        Me._piedi_60.BackColor = System.Drawing.Color.Transparent
        Me._piedi_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_60.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_60.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_60, CType(60, Short))
        Me._piedi_60.Location = New System.Drawing.Point(0, 0)
        Me._piedi_60.Name = "_piedi_60"
        Me._piedi_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_60.Size = New System.Drawing.Size(34, 103)
        Me._piedi_60.TabIndex = 73
        Me._piedi_60.Text = "."
        '
        '_piedi_59
        '
        Me._piedi_59.BackColor = System.Drawing.Color.Transparent
        Me._piedi_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_59.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_59.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_59, CType(59, Short))
        Me._piedi_59.Location = New System.Drawing.Point(0, 0)
        Me._piedi_59.Name = "_piedi_59"
        Me._piedi_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_59.Size = New System.Drawing.Size(34, 103)
        Me._piedi_59.TabIndex = 72
        Me._piedi_59.Text = "."
        '
        '_piedi_58
        '
        Me._piedi_58.BackColor = System.Drawing.Color.Transparent
        Me._piedi_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_58.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_58.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_58, CType(58, Short))
        Me._piedi_58.Location = New System.Drawing.Point(0, 0)
        Me._piedi_58.Name = "_piedi_58"
        Me._piedi_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_58.Size = New System.Drawing.Size(34, 103)
        Me._piedi_58.TabIndex = 71
        Me._piedi_58.Text = "."
        '
        '_piedi_57
        '
        Me._piedi_57.BackColor = System.Drawing.Color.Transparent
        Me._piedi_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_57.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_57.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_57, CType(57, Short))
        Me._piedi_57.Location = New System.Drawing.Point(0, 0)
        Me._piedi_57.Name = "_piedi_57"
        Me._piedi_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_57.Size = New System.Drawing.Size(34, 103)
        Me._piedi_57.TabIndex = 70
        Me._piedi_57.Text = "."
        '
        '_piedi_56
        '
        Me._piedi_56.BackColor = System.Drawing.Color.Transparent
        Me._piedi_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_56.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_56.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_56, CType(56, Short))
        Me._piedi_56.Location = New System.Drawing.Point(0, 0)
        Me._piedi_56.Name = "_piedi_56"
        Me._piedi_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_56.Size = New System.Drawing.Size(34, 103)
        Me._piedi_56.TabIndex = 69
        Me._piedi_56.Text = "."
        '
        '_piedi_55
        '
        Me._piedi_55.BackColor = System.Drawing.Color.Transparent
        Me._piedi_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_55.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_55.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_55, CType(55, Short))
        Me._piedi_55.Location = New System.Drawing.Point(0, 0)
        Me._piedi_55.Name = "_piedi_55"
        Me._piedi_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_55.Size = New System.Drawing.Size(34, 103)
        Me._piedi_55.TabIndex = 68
        Me._piedi_55.Text = "."
        '
        '_piedi_54
        '
        Me._piedi_54.BackColor = System.Drawing.Color.Transparent
        Me._piedi_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_54.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_54.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_54, CType(54, Short))
        Me._piedi_54.Location = New System.Drawing.Point(0, 0)
        Me._piedi_54.Name = "_piedi_54"
        Me._piedi_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_54.Size = New System.Drawing.Size(34, 103)
        Me._piedi_54.TabIndex = 67
        Me._piedi_54.Text = "."
        '
        '_piedi_53
        '
        Me._piedi_53.BackColor = System.Drawing.Color.Transparent
        Me._piedi_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_53.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_53.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_53, CType(53, Short))
        Me._piedi_53.Location = New System.Drawing.Point(0, 0)
        Me._piedi_53.Name = "_piedi_53"
        Me._piedi_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_53.Size = New System.Drawing.Size(34, 103)
        Me._piedi_53.TabIndex = 66
        Me._piedi_53.Text = "."
        '
        '_piedi_52
        '
        Me._piedi_52.BackColor = System.Drawing.Color.Transparent
        Me._piedi_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_52.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_52.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_52, CType(52, Short))
        Me._piedi_52.Location = New System.Drawing.Point(0, 0)
        Me._piedi_52.Name = "_piedi_52"
        Me._piedi_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_52.Size = New System.Drawing.Size(34, 103)
        Me._piedi_52.TabIndex = 65
        Me._piedi_52.Text = "."
        '
        '_piedi_51
        '
        Me._piedi_51.BackColor = System.Drawing.Color.Transparent
        Me._piedi_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_51.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_51.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_51, CType(51, Short))
        Me._piedi_51.Location = New System.Drawing.Point(0, 0)
        Me._piedi_51.Name = "_piedi_51"
        Me._piedi_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_51.Size = New System.Drawing.Size(34, 103)
        Me._piedi_51.TabIndex = 64
        Me._piedi_51.Text = "."
        '
        '_piedi_50
        '
        Me._piedi_50.BackColor = System.Drawing.Color.Transparent
        Me._piedi_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_50.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_50.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_50, CType(50, Short))
        Me._piedi_50.Location = New System.Drawing.Point(0, 0)
        Me._piedi_50.Name = "_piedi_50"
        Me._piedi_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_50.Size = New System.Drawing.Size(34, 103)
        Me._piedi_50.TabIndex = 63
        Me._piedi_50.Text = "."
        '
        '_piedi_49
        '
        Me._piedi_49.BackColor = System.Drawing.Color.Transparent
        Me._piedi_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_49.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_49.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_49, CType(49, Short))
        Me._piedi_49.Location = New System.Drawing.Point(0, 0)
        Me._piedi_49.Name = "_piedi_49"
        Me._piedi_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_49.Size = New System.Drawing.Size(34, 103)
        Me._piedi_49.TabIndex = 62
        Me._piedi_49.Text = "."
        '
        '_piedi_48
        '
        Me._piedi_48.BackColor = System.Drawing.Color.Transparent
        Me._piedi_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_48.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_48.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_48, CType(48, Short))
        Me._piedi_48.Location = New System.Drawing.Point(0, 0)
        Me._piedi_48.Name = "_piedi_48"
        Me._piedi_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_48.Size = New System.Drawing.Size(34, 103)
        Me._piedi_48.TabIndex = 61
        Me._piedi_48.Text = "."
        '
        '_piedi_47
        '
        Me._piedi_47.BackColor = System.Drawing.Color.Transparent
        Me._piedi_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_47.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_47.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_47, CType(47, Short))
        Me._piedi_47.Location = New System.Drawing.Point(0, 0)
        Me._piedi_47.Name = "_piedi_47"
        Me._piedi_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_47.Size = New System.Drawing.Size(34, 103)
        Me._piedi_47.TabIndex = 60
        Me._piedi_47.Text = "."
        '
        '_piedi_46
        '
        Me._piedi_46.BackColor = System.Drawing.Color.Transparent
        Me._piedi_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_46.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_46.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_46, CType(46, Short))
        Me._piedi_46.Location = New System.Drawing.Point(0, 0)
        Me._piedi_46.Name = "_piedi_46"
        Me._piedi_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_46.Size = New System.Drawing.Size(34, 103)
        Me._piedi_46.TabIndex = 59
        Me._piedi_46.Text = "."
        '
        '_piedi_45
        '
        Me._piedi_45.BackColor = System.Drawing.Color.Transparent
        Me._piedi_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_45.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_45.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_45, CType(45, Short))
        Me._piedi_45.Location = New System.Drawing.Point(0, 0)
        Me._piedi_45.Name = "_piedi_45"
        Me._piedi_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_45.Size = New System.Drawing.Size(34, 103)
        Me._piedi_45.TabIndex = 58
        Me._piedi_45.Text = "."
        '
        '_piedi_44
        '
        Me._piedi_44.BackColor = System.Drawing.Color.Transparent
        Me._piedi_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_44.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_44.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_44, CType(44, Short))
        Me._piedi_44.Location = New System.Drawing.Point(0, 0)
        Me._piedi_44.Name = "_piedi_44"
        Me._piedi_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_44.Size = New System.Drawing.Size(34, 103)
        Me._piedi_44.TabIndex = 57
        Me._piedi_44.Text = "."
        '
        '_piedi_43
        '
        Me._piedi_43.BackColor = System.Drawing.Color.Transparent
        Me._piedi_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_43.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_43.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_43, CType(43, Short))
        Me._piedi_43.Location = New System.Drawing.Point(0, 0)
        Me._piedi_43.Name = "_piedi_43"
        Me._piedi_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_43.Size = New System.Drawing.Size(34, 103)
        Me._piedi_43.TabIndex = 56
        Me._piedi_43.Text = "."
        '
        '_piedi_42
        '
        Me._piedi_42.BackColor = System.Drawing.Color.Transparent
        Me._piedi_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_42.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_42.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_42, CType(42, Short))
        Me._piedi_42.Location = New System.Drawing.Point(0, 0)
        Me._piedi_42.Name = "_piedi_42"
        Me._piedi_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_42.Size = New System.Drawing.Size(34, 103)
        Me._piedi_42.TabIndex = 55
        Me._piedi_42.Text = "."
        '
        '_piedi_41
        '
        Me._piedi_41.BackColor = System.Drawing.Color.Transparent
        Me._piedi_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_41.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_41.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_41, CType(41, Short))
        Me._piedi_41.Location = New System.Drawing.Point(0, 0)
        Me._piedi_41.Name = "_piedi_41"
        Me._piedi_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_41.Size = New System.Drawing.Size(34, 103)
        Me._piedi_41.TabIndex = 54
        Me._piedi_41.Text = "."
        '
        '_piedi_40
        '
        Me._piedi_40.BackColor = System.Drawing.Color.Transparent
        Me._piedi_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_40.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_40.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_40, CType(40, Short))
        Me._piedi_40.Location = New System.Drawing.Point(0, 0)
        Me._piedi_40.Name = "_piedi_40"
        Me._piedi_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_40.Size = New System.Drawing.Size(34, 103)
        Me._piedi_40.TabIndex = 53
        Me._piedi_40.Text = "."
        '
        '_piedi_39
        '
        Me._piedi_39.BackColor = System.Drawing.Color.Transparent
        Me._piedi_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_39.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_39.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_39, CType(39, Short))
        Me._piedi_39.Location = New System.Drawing.Point(0, 0)
        Me._piedi_39.Name = "_piedi_39"
        Me._piedi_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_39.Size = New System.Drawing.Size(34, 103)
        Me._piedi_39.TabIndex = 52
        Me._piedi_39.Text = "."
        '
        '_piedi_38
        '
        Me._piedi_38.BackColor = System.Drawing.Color.Transparent
        Me._piedi_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_38.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_38.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_38, CType(38, Short))
        Me._piedi_38.Location = New System.Drawing.Point(0, 0)
        Me._piedi_38.Name = "_piedi_38"
        Me._piedi_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_38.Size = New System.Drawing.Size(34, 103)
        Me._piedi_38.TabIndex = 51
        Me._piedi_38.Text = "."
        '
        '_piedi_37
        '
        Me._piedi_37.BackColor = System.Drawing.Color.Transparent
        Me._piedi_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_37.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_37.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_37, CType(37, Short))
        Me._piedi_37.Location = New System.Drawing.Point(0, 0)
        Me._piedi_37.Name = "_piedi_37"
        Me._piedi_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_37.Size = New System.Drawing.Size(34, 103)
        Me._piedi_37.TabIndex = 121
        Me._piedi_37.Text = "."
        '
        '_piedi_36
        '
        Me._piedi_36.BackColor = System.Drawing.Color.Transparent
        Me._piedi_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_36.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_36.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_36, CType(36, Short))
        Me._piedi_36.Location = New System.Drawing.Point(0, 0)
        Me._piedi_36.Name = "_piedi_36"
        Me._piedi_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_36.Size = New System.Drawing.Size(34, 103)
        Me._piedi_36.TabIndex = 49
        Me._piedi_36.Text = "."
        '
        '_piedi_35
        '
        Me._piedi_35.BackColor = System.Drawing.Color.Transparent
        Me._piedi_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_35.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_35.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_35, CType(35, Short))
        Me._piedi_35.Location = New System.Drawing.Point(0, 0)
        Me._piedi_35.Name = "_piedi_35"
        Me._piedi_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_35.Size = New System.Drawing.Size(34, 103)
        Me._piedi_35.TabIndex = 48
        Me._piedi_35.Text = "."
        '
        '_piedi_34
        '
        Me._piedi_34.BackColor = System.Drawing.Color.Transparent
        Me._piedi_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_34.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_34.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_34, CType(34, Short))
        Me._piedi_34.Location = New System.Drawing.Point(0, 0)
        Me._piedi_34.Name = "_piedi_34"
        Me._piedi_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_34.Size = New System.Drawing.Size(34, 103)
        Me._piedi_34.TabIndex = 47
        Me._piedi_34.Text = "."
        '
        '_piedi_33
        '
        Me._piedi_33.BackColor = System.Drawing.Color.Transparent
        Me._piedi_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_33.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_33.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_33, CType(33, Short))
        Me._piedi_33.Location = New System.Drawing.Point(0, 0)
        Me._piedi_33.Name = "_piedi_33"
        Me._piedi_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_33.Size = New System.Drawing.Size(34, 103)
        Me._piedi_33.TabIndex = 46
        Me._piedi_33.Text = "."
        '
        '_piedi_32
        '
        Me._piedi_32.BackColor = System.Drawing.Color.Transparent
        Me._piedi_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_32.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_32.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_32, CType(32, Short))
        Me._piedi_32.Location = New System.Drawing.Point(0, 0)
        Me._piedi_32.Name = "_piedi_32"
        Me._piedi_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_32.Size = New System.Drawing.Size(34, 103)
        Me._piedi_32.TabIndex = 45
        Me._piedi_32.Text = "."
        '
        '_piedi_31
        '
        Me._piedi_31.BackColor = System.Drawing.Color.Transparent
        Me._piedi_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_31.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_31.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_31, CType(31, Short))
        Me._piedi_31.Location = New System.Drawing.Point(0, 0)
        Me._piedi_31.Name = "_piedi_31"
        Me._piedi_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_31.Size = New System.Drawing.Size(34, 103)
        Me._piedi_31.TabIndex = 44
        Me._piedi_31.Text = "."
        '
        '_piedi_30
        '
        Me._piedi_30.BackColor = System.Drawing.Color.Transparent
        Me._piedi_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_30.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_30.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_30, CType(30, Short))
        Me._piedi_30.Location = New System.Drawing.Point(0, 0)
        Me._piedi_30.Name = "_piedi_30"
        Me._piedi_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_30.Size = New System.Drawing.Size(34, 103)
        Me._piedi_30.TabIndex = 43
        Me._piedi_30.Text = "."
        '
        '_piedi_29
        '
        Me._piedi_29.BackColor = System.Drawing.Color.Transparent
        Me._piedi_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_29.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_29.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_29, CType(29, Short))
        Me._piedi_29.Location = New System.Drawing.Point(0, 0)
        Me._piedi_29.Name = "_piedi_29"
        Me._piedi_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_29.Size = New System.Drawing.Size(34, 103)
        Me._piedi_29.TabIndex = 42
        Me._piedi_29.Text = "."
        '
        '_piedi_28
        '
        Me._piedi_28.BackColor = System.Drawing.Color.Transparent
        Me._piedi_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_28.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_28.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_28, CType(28, Short))
        Me._piedi_28.Location = New System.Drawing.Point(0, 0)
        Me._piedi_28.Name = "_piedi_28"
        Me._piedi_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_28.Size = New System.Drawing.Size(34, 103)
        Me._piedi_28.TabIndex = 41
        Me._piedi_28.Text = "."
        '
        '_piedi_27
        '
        Me._piedi_27.BackColor = System.Drawing.Color.Transparent
        Me._piedi_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_27.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_27.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_27, CType(27, Short))
        Me._piedi_27.Location = New System.Drawing.Point(0, 0)
        Me._piedi_27.Name = "_piedi_27"
        Me._piedi_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_27.Size = New System.Drawing.Size(34, 103)
        Me._piedi_27.TabIndex = 40
        Me._piedi_27.Text = "."
        '
        '_piedi_26
        '
        Me._piedi_26.BackColor = System.Drawing.Color.Transparent
        Me._piedi_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_26.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_26.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_26, CType(26, Short))
        Me._piedi_26.Location = New System.Drawing.Point(0, 0)
        Me._piedi_26.Name = "_piedi_26"
        Me._piedi_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_26.Size = New System.Drawing.Size(34, 103)
        Me._piedi_26.TabIndex = 39
        Me._piedi_26.Text = "."
        '
        '_piedi_25
        '
        Me._piedi_25.BackColor = System.Drawing.Color.Transparent
        Me._piedi_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_25.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_25.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_25, CType(25, Short))
        Me._piedi_25.Location = New System.Drawing.Point(0, 0)
        Me._piedi_25.Name = "_piedi_25"
        Me._piedi_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_25.Size = New System.Drawing.Size(34, 103)
        Me._piedi_25.TabIndex = 38
        Me._piedi_25.Text = "."
        '
        '_piedi_24
        '
        Me._piedi_24.BackColor = System.Drawing.Color.Transparent
        Me._piedi_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_24.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_24.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_24, CType(24, Short))
        Me._piedi_24.Location = New System.Drawing.Point(0, 0)
        Me._piedi_24.Name = "_piedi_24"
        Me._piedi_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_24.Size = New System.Drawing.Size(34, 103)
        Me._piedi_24.TabIndex = 37
        Me._piedi_24.Text = "."
        '
        '_piedi_23
        '
        Me._piedi_23.BackColor = System.Drawing.Color.Transparent
        Me._piedi_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_23.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_23.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_23, CType(23, Short))
        Me._piedi_23.Location = New System.Drawing.Point(0, 0)
        Me._piedi_23.Name = "_piedi_23"
        Me._piedi_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_23.Size = New System.Drawing.Size(34, 103)
        Me._piedi_23.TabIndex = 36
        Me._piedi_23.Text = "."
        '
        '_piedi_22
        '
        Me._piedi_22.BackColor = System.Drawing.Color.Transparent
        Me._piedi_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_22.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_22.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_22, CType(22, Short))
        Me._piedi_22.Location = New System.Drawing.Point(0, 0)
        Me._piedi_22.Name = "_piedi_22"
        Me._piedi_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_22.Size = New System.Drawing.Size(34, 103)
        Me._piedi_22.TabIndex = 35
        Me._piedi_22.Text = "."
        '
        '_piedi_21
        '
        Me._piedi_21.BackColor = System.Drawing.Color.Transparent
        Me._piedi_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_21.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_21.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_21, CType(21, Short))
        Me._piedi_21.Location = New System.Drawing.Point(0, 0)
        Me._piedi_21.Name = "_piedi_21"
        Me._piedi_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_21.Size = New System.Drawing.Size(34, 103)
        Me._piedi_21.TabIndex = 34
        Me._piedi_21.Text = "."
        '
        '_piedi_20
        '
        Me._piedi_20.BackColor = System.Drawing.Color.Transparent
        Me._piedi_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_20.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_20.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_20, CType(20, Short))
        Me._piedi_20.Location = New System.Drawing.Point(0, 0)
        Me._piedi_20.Name = "_piedi_20"
        Me._piedi_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_20.Size = New System.Drawing.Size(34, 103)
        Me._piedi_20.TabIndex = 33
        Me._piedi_20.Text = "."
        '
        '_piedi_19
        '
        Me._piedi_19.BackColor = System.Drawing.Color.Transparent
        Me._piedi_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_19.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_19.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_19, CType(19, Short))
        Me._piedi_19.Location = New System.Drawing.Point(0, 0)
        Me._piedi_19.Name = "_piedi_19"
        Me._piedi_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_19.Size = New System.Drawing.Size(34, 103)
        Me._piedi_19.TabIndex = 32
        Me._piedi_19.Text = "."
        '
        '_piedi_18
        '
        Me._piedi_18.BackColor = System.Drawing.Color.Transparent
        Me._piedi_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_18.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_18.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_18, CType(18, Short))
        Me._piedi_18.Location = New System.Drawing.Point(0, 0)
        Me._piedi_18.Name = "_piedi_18"
        Me._piedi_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_18.Size = New System.Drawing.Size(34, 103)
        Me._piedi_18.TabIndex = 31
        Me._piedi_18.Text = "."
        '
        '_piedi_17
        '
        Me._piedi_17.BackColor = System.Drawing.Color.Transparent
        Me._piedi_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_17.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_17.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_17, CType(17, Short))
        Me._piedi_17.Location = New System.Drawing.Point(0, 0)
        Me._piedi_17.Name = "_piedi_17"
        Me._piedi_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_17.Size = New System.Drawing.Size(34, 103)
        Me._piedi_17.TabIndex = 30
        Me._piedi_17.Text = "."
        '
        '_piedi_16
        '
        Me._piedi_16.BackColor = System.Drawing.Color.Transparent
        Me._piedi_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_16.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_16.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_16, CType(16, Short))
        Me._piedi_16.Location = New System.Drawing.Point(0, 0)
        Me._piedi_16.Name = "_piedi_16"
        Me._piedi_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_16.Size = New System.Drawing.Size(34, 103)
        Me._piedi_16.TabIndex = 29
        Me._piedi_16.Text = "."
        '
        '_piedi_15
        '
        Me._piedi_15.BackColor = System.Drawing.Color.Transparent
        Me._piedi_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_15.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_15.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_15, CType(15, Short))
        Me._piedi_15.Location = New System.Drawing.Point(0, 0)
        Me._piedi_15.Name = "_piedi_15"
        Me._piedi_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_15.Size = New System.Drawing.Size(34, 103)
        Me._piedi_15.TabIndex = 28
        Me._piedi_15.Text = "."
        '
        '_piedi_14
        '
        Me._piedi_14.BackColor = System.Drawing.Color.Transparent
        Me._piedi_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_14.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_14.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_14, CType(14, Short))
        Me._piedi_14.Location = New System.Drawing.Point(0, 0)
        Me._piedi_14.Name = "_piedi_14"
        Me._piedi_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_14.Size = New System.Drawing.Size(34, 103)
        Me._piedi_14.TabIndex = 27
        Me._piedi_14.Text = "."
        '
        '_piedi_13
        '
        Me._piedi_13.BackColor = System.Drawing.Color.Transparent
        Me._piedi_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_13.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_13.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_13, CType(13, Short))
        Me._piedi_13.Location = New System.Drawing.Point(0, 0)
        Me._piedi_13.Name = "_piedi_13"
        Me._piedi_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_13.Size = New System.Drawing.Size(34, 103)
        Me._piedi_13.TabIndex = 26
        Me._piedi_13.Text = "."
        '
        '_piedi_12
        '
        Me._piedi_12.BackColor = System.Drawing.Color.Transparent
        Me._piedi_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_12.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_12.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_12, CType(12, Short))
        Me._piedi_12.Location = New System.Drawing.Point(0, 0)
        Me._piedi_12.Name = "_piedi_12"
        Me._piedi_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_12.Size = New System.Drawing.Size(34, 103)
        Me._piedi_12.TabIndex = 25
        Me._piedi_12.Text = "."
        '
        '_piedi_11
        '
        Me._piedi_11.BackColor = System.Drawing.Color.Transparent
        Me._piedi_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_11.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_11.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_11, CType(11, Short))
        Me._piedi_11.Location = New System.Drawing.Point(0, 0)
        Me._piedi_11.Name = "_piedi_11"
        Me._piedi_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_11.Size = New System.Drawing.Size(34, 103)
        Me._piedi_11.TabIndex = 24
        Me._piedi_11.Text = "."
        '
        '_piedi_10
        '
        Me._piedi_10.BackColor = System.Drawing.Color.Transparent
        Me._piedi_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_10.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_10.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_10, CType(10, Short))
        Me._piedi_10.Location = New System.Drawing.Point(0, 0)
        Me._piedi_10.Name = "_piedi_10"
        Me._piedi_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_10.Size = New System.Drawing.Size(34, 103)
        Me._piedi_10.TabIndex = 23
        Me._piedi_10.Text = "."
        '
        '_piedi_9
        '
        Me._piedi_9.BackColor = System.Drawing.Color.Transparent
        Me._piedi_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_9.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_9.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_9, CType(9, Short))
        Me._piedi_9.Location = New System.Drawing.Point(0, 0)
        Me._piedi_9.Name = "_piedi_9"
        Me._piedi_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_9.Size = New System.Drawing.Size(34, 103)
        Me._piedi_9.TabIndex = 22
        Me._piedi_9.Text = "."
        '
        '_piedi_8
        '
        Me._piedi_8.BackColor = System.Drawing.Color.Transparent
        Me._piedi_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_8.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_8.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_8, CType(8, Short))
        Me._piedi_8.Location = New System.Drawing.Point(0, 0)
        Me._piedi_8.Name = "_piedi_8"
        Me._piedi_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_8.Size = New System.Drawing.Size(34, 103)
        Me._piedi_8.TabIndex = 21
        Me._piedi_8.Text = "."
        '
        '_piedi_7
        '
        Me._piedi_7.BackColor = System.Drawing.Color.Transparent
        Me._piedi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_7.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_7.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_7, CType(7, Short))
        Me._piedi_7.Location = New System.Drawing.Point(0, 0)
        Me._piedi_7.Name = "_piedi_7"
        Me._piedi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_7.Size = New System.Drawing.Size(34, 103)
        Me._piedi_7.TabIndex = 20
        Me._piedi_7.Text = "."
        '
        '_piedi_6
        '
        Me._piedi_6.BackColor = System.Drawing.Color.Transparent
        Me._piedi_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_6.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_6.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_6, CType(6, Short))
        Me._piedi_6.Location = New System.Drawing.Point(0, 0)
        Me._piedi_6.Name = "_piedi_6"
        Me._piedi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_6.Size = New System.Drawing.Size(34, 103)
        Me._piedi_6.TabIndex = 117
        Me._piedi_6.Text = "."
        '
        '_piedi_5
        '
        Me._piedi_5.BackColor = System.Drawing.Color.Transparent
        Me._piedi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_5.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_5.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_5, CType(5, Short))
        Me._piedi_5.Location = New System.Drawing.Point(0, 0)
        Me._piedi_5.Name = "_piedi_5"
        Me._piedi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_5.Size = New System.Drawing.Size(34, 103)
        Me._piedi_5.TabIndex = 18
        Me._piedi_5.Text = "."
        '
        '_piedi_4
        '
        Me._piedi_4.BackColor = System.Drawing.Color.Transparent
        Me._piedi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_4.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_4.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_4, CType(4, Short))
        Me._piedi_4.Location = New System.Drawing.Point(0, 0)
        Me._piedi_4.Name = "_piedi_4"
        Me._piedi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_4.Size = New System.Drawing.Size(34, 103)
        Me._piedi_4.TabIndex = 17
        Me._piedi_4.Text = "."
        '
        '_piedi_3
        '
        Me._piedi_3.BackColor = System.Drawing.Color.Transparent
        Me._piedi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_3.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_3.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_3, CType(3, Short))
        Me._piedi_3.Location = New System.Drawing.Point(0, 0)
        Me._piedi_3.Name = "_piedi_3"
        Me._piedi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_3.Size = New System.Drawing.Size(34, 103)
        Me._piedi_3.TabIndex = 16
        Me._piedi_3.Text = "."
        '
        '_piedi_2
        '
        Me._piedi_2.BackColor = System.Drawing.Color.Transparent
        Me._piedi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_2.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_2.ForeColor = System.Drawing.Color.Black
        Me.piedi.SetIndex(Me._piedi_2, CType(2, Short))
        Me._piedi_2.Location = New System.Drawing.Point(48, 0)
        Me._piedi_2.Name = "_piedi_2"
        Me._piedi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_2.Size = New System.Drawing.Size(34, 103)
        Me._piedi_2.TabIndex = 15
        Me._piedi_2.Text = "."
        '
        '_piedi_1
        '
        Me._piedi_1.BackColor = System.Drawing.Color.Transparent
        Me._piedi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_1.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.piedi.SetIndex(Me._piedi_1, CType(1, Short))
        Me._piedi_1.Location = New System.Drawing.Point(736, 160)
        Me._piedi_1.Name = "_piedi_1"
        Me._piedi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_1.Size = New System.Drawing.Size(33, 105)
        Me._piedi_1.TabIndex = 3
        Me._piedi_1.Text = "."
        '
        '_piedi_0
        '
        Me._piedi_0.BackColor = System.Drawing.Color.Transparent
        Me._piedi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_0.Font = New System.Drawing.Font("Times New Roman", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.piedi.SetIndex(Me._piedi_0, CType(0, Short))
        Me._piedi_0.Location = New System.Drawing.Point(334, 160)
        Me._piedi_0.Name = "_piedi_0"
        Me._piedi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_0.Size = New System.Drawing.Size(33, 105)
        Me._piedi_0.TabIndex = 2
        Me._piedi_0.Text = "."
        '
        '_linea_0
        '
        Me._linea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._linea_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._linea_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._linea_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.linea.SetIndex(Me._linea_0, CType(0, Short))
        Me._linea_0.Location = New System.Drawing.Point(-2222, 480)
        Me._linea_0.Name = "_linea_0"
        Me._linea_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._linea_0.Size = New System.Drawing.Size(880, 97)
        Me._linea_0.TabIndex = 8
        '
        '_linea_1
        '
        Me._linea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._linea_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._linea_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._linea_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.linea.SetIndex(Me._linea_1, CType(1, Short))
        Me._linea_1.Location = New System.Drawing.Point(-2222, 480)
        Me._linea_1.Name = "_linea_1"
        Me._linea_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._linea_1.Size = New System.Drawing.Size(880, 97)
        Me._linea_1.TabIndex = 8
        '
        '_alberi_77
        '
        Me._alberi_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_77.Image = CType(resources.GetObject("_alberi_77.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_77, CType(77, Short))
        Me._alberi_77.Location = New System.Drawing.Point(448, 228)
        Me._alberi_77.Name = "_alberi_77"
        Me._alberi_77.Size = New System.Drawing.Size(1, 1)
        Me._alberi_77.TabIndex = 122
        Me._alberi_77.TabStop = False
        '
        '_alberi_76
        '
        Me._alberi_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_76.Image = CType(resources.GetObject("_alberi_76.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_76, CType(76, Short))
        Me._alberi_76.Location = New System.Drawing.Point(548, 262)
        Me._alberi_76.Name = "_alberi_76"
        Me._alberi_76.Size = New System.Drawing.Size(1, 1)
        Me._alberi_76.TabIndex = 123
        Me._alberi_76.TabStop = False
        '
        '_alberi_75
        '
        Me._alberi_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_75.Image = CType(resources.GetObject("_alberi_75.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_75, CType(75, Short))
        Me._alberi_75.Location = New System.Drawing.Point(647, 231)
        Me._alberi_75.Name = "_alberi_75"
        Me._alberi_75.Size = New System.Drawing.Size(1, 1)
        Me._alberi_75.TabIndex = 124
        Me._alberi_75.TabStop = False
        '
        '_alberi_74
        '
        Me._alberi_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_74.Image = CType(resources.GetObject("_alberi_74.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_74, CType(74, Short))
        Me._alberi_74.Location = New System.Drawing.Point(638, 277)
        Me._alberi_74.Name = "_alberi_74"
        Me._alberi_74.Size = New System.Drawing.Size(1, 1)
        Me._alberi_74.TabIndex = 125
        Me._alberi_74.TabStop = False
        '
        '_alberi_73
        '
        Me._alberi_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_73.Image = CType(resources.GetObject("_alberi_73.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_73, CType(73, Short))
        Me._alberi_73.Location = New System.Drawing.Point(654, 341)
        Me._alberi_73.Name = "_alberi_73"
        Me._alberi_73.Size = New System.Drawing.Size(1, 1)
        Me._alberi_73.TabIndex = 126
        Me._alberi_73.TabStop = False
        '
        '_alberi_72
        '
        Me._alberi_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_72.Image = CType(resources.GetObject("_alberi_72.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_72, CType(72, Short))
        Me._alberi_72.Location = New System.Drawing.Point(653, 474)
        Me._alberi_72.Name = "_alberi_72"
        Me._alberi_72.Size = New System.Drawing.Size(1, 1)
        Me._alberi_72.TabIndex = 127
        Me._alberi_72.TabStop = False
        '
        '_alberi_71
        '
        Me._alberi_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_71.Image = CType(resources.GetObject("_alberi_71.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_71, CType(71, Short))
        Me._alberi_71.Location = New System.Drawing.Point(449, 534)
        Me._alberi_71.Name = "_alberi_71"
        Me._alberi_71.Size = New System.Drawing.Size(1, 1)
        Me._alberi_71.TabIndex = 128
        Me._alberi_71.TabStop = False
        '
        '_alberi_70
        '
        Me._alberi_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_70.Image = CType(resources.GetObject("_alberi_70.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_70, CType(70, Short))
        Me._alberi_70.Location = New System.Drawing.Point(125, 62)
        Me._alberi_70.Name = "_alberi_70"
        Me._alberi_70.Size = New System.Drawing.Size(1, 1)
        Me._alberi_70.TabIndex = 129
        Me._alberi_70.TabStop = False
        '
        '_alberi_69
        '
        Me._alberi_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_69.Image = CType(resources.GetObject("_alberi_69.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_69, CType(69, Short))
        Me._alberi_69.Location = New System.Drawing.Point(70, 67)
        Me._alberi_69.Name = "_alberi_69"
        Me._alberi_69.Size = New System.Drawing.Size(1, 1)
        Me._alberi_69.TabIndex = 130
        Me._alberi_69.TabStop = False
        '
        '_alberi_68
        '
        Me._alberi_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_68.Image = CType(resources.GetObject("_alberi_68.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_68, CType(68, Short))
        Me._alberi_68.Location = New System.Drawing.Point(135, 126)
        Me._alberi_68.Name = "_alberi_68"
        Me._alberi_68.Size = New System.Drawing.Size(1, 1)
        Me._alberi_68.TabIndex = 131
        Me._alberi_68.TabStop = False
        '
        '_alberi_67
        '
        Me._alberi_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_67.Image = CType(resources.GetObject("_alberi_67.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_67, CType(67, Short))
        Me._alberi_67.Location = New System.Drawing.Point(605, 493)
        Me._alberi_67.Name = "_alberi_67"
        Me._alberi_67.Size = New System.Drawing.Size(1, 1)
        Me._alberi_67.TabIndex = 132
        Me._alberi_67.TabStop = False
        '
        '_alberi_66
        '
        Me._alberi_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_66.Image = CType(resources.GetObject("_alberi_66.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_66, CType(66, Short))
        Me._alberi_66.Location = New System.Drawing.Point(546, 576)
        Me._alberi_66.Name = "_alberi_66"
        Me._alberi_66.Size = New System.Drawing.Size(1, 1)
        Me._alberi_66.TabIndex = 133
        Me._alberi_66.TabStop = False
        '
        '_alberi_65
        '
        Me._alberi_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_65.Image = CType(resources.GetObject("_alberi_65.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_65, CType(65, Short))
        Me._alberi_65.Location = New System.Drawing.Point(252, 447)
        Me._alberi_65.Name = "_alberi_65"
        Me._alberi_65.Size = New System.Drawing.Size(1, 1)
        Me._alberi_65.TabIndex = 134
        Me._alberi_65.TabStop = False
        '
        '_alberi_64
        '
        Me._alberi_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_64.Image = CType(resources.GetObject("_alberi_64.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_64, CType(64, Short))
        Me._alberi_64.Location = New System.Drawing.Point(713, 496)
        Me._alberi_64.Name = "_alberi_64"
        Me._alberi_64.Size = New System.Drawing.Size(1, 1)
        Me._alberi_64.TabIndex = 135
        Me._alberi_64.TabStop = False
        '
        '_alberi_63
        '
        Me._alberi_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_63.Image = CType(resources.GetObject("_alberi_63.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_63, CType(63, Short))
        Me._alberi_63.Location = New System.Drawing.Point(270, 173)
        Me._alberi_63.Name = "_alberi_63"
        Me._alberi_63.Size = New System.Drawing.Size(1, 1)
        Me._alberi_63.TabIndex = 136
        Me._alberi_63.TabStop = False
        '
        '_alberi_62
        '
        Me._alberi_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_62.Image = CType(resources.GetObject("_alberi_62.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_62, CType(62, Short))
        Me._alberi_62.Location = New System.Drawing.Point(586, 23)
        Me._alberi_62.Name = "_alberi_62"
        Me._alberi_62.Size = New System.Drawing.Size(1, 1)
        Me._alberi_62.TabIndex = 137
        Me._alberi_62.TabStop = False
        '
        '_alberi_61
        '
        Me._alberi_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_61.Image = CType(resources.GetObject("_alberi_61.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_61, CType(61, Short))
        Me._alberi_61.Location = New System.Drawing.Point(189, 518)
        Me._alberi_61.Name = "_alberi_61"
        Me._alberi_61.Size = New System.Drawing.Size(1, 1)
        Me._alberi_61.TabIndex = 138
        Me._alberi_61.TabStop = False
        '
        '_alberi_60
        '
        Me._alberi_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_60.Image = CType(resources.GetObject("_alberi_60.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_60, CType(60, Short))
        Me._alberi_60.Location = New System.Drawing.Point(307, 394)
        Me._alberi_60.Name = "_alberi_60"
        Me._alberi_60.Size = New System.Drawing.Size(1, 1)
        Me._alberi_60.TabIndex = 139
        Me._alberi_60.TabStop = False
        '
        '_alberi_59
        '
        Me._alberi_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_59.Image = CType(resources.GetObject("_alberi_59.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_59, CType(59, Short))
        Me._alberi_59.Location = New System.Drawing.Point(140, 506)
        Me._alberi_59.Name = "_alberi_59"
        Me._alberi_59.Size = New System.Drawing.Size(1, 1)
        Me._alberi_59.TabIndex = 140
        Me._alberi_59.TabStop = False
        '
        '_alberi_58
        '
        Me._alberi_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_58.Image = CType(resources.GetObject("_alberi_58.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_58, CType(58, Short))
        Me._alberi_58.Location = New System.Drawing.Point(102, 171)
        Me._alberi_58.Name = "_alberi_58"
        Me._alberi_58.Size = New System.Drawing.Size(1, 1)
        Me._alberi_58.TabIndex = 141
        Me._alberi_58.TabStop = False
        '
        '_cittA_2
        '
        Me._cittA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._cittA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cittA_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cittA_2.ForeColor = System.Drawing.Color.Yellow
        Me.cittA.SetIndex(Me._cittA_2, CType(2, Short))
        Me._cittA_2.Location = New System.Drawing.Point(758, 184)
        Me._cittA_2.Name = "_cittA_2"
        Me._cittA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cittA_2.Size = New System.Drawing.Size(45, 24)
        Me._cittA_2.TabIndex = 14
        Me._cittA_2.Text = "  .. ..' .. .. .'. '., '- .'..-'..'..'.. .'   .~..'.,.  .."
        '
        '_piedi_103
        '
        Me._piedi_103.BackColor = System.Drawing.Color.Transparent
        Me._piedi_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._piedi_103.Font = New System.Drawing.Font("Times New Roman", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._piedi_103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.piedi.SetIndex(Me._piedi_103, CType(103, Short))
        Me._piedi_103.Location = New System.Drawing.Point(16, 536)
        Me._piedi_103.Name = "_piedi_103"
        Me._piedi_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._piedi_103.Size = New System.Drawing.Size(16, 38)
        Me._piedi_103.TabIndex = 13
        Me._piedi_103.Text = "'"
        '
        '_alberi_28
        '
        Me._alberi_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_28.Image = CType(resources.GetObject("_alberi_28.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_28, CType(28, Short))
        Me._alberi_28.Location = New System.Drawing.Point(-25, 0)
        Me._alberi_28.Name = "_alberi_28"
        Me._alberi_28.Size = New System.Drawing.Size(1, 1)
        Me._alberi_28.TabIndex = 142
        Me._alberi_28.TabStop = False
        '
        '_alberi_51
        '
        Me._alberi_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_51.Image = CType(resources.GetObject("_alberi_51.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_51, CType(51, Short))
        Me._alberi_51.Location = New System.Drawing.Point(47, 317)
        Me._alberi_51.Name = "_alberi_51"
        Me._alberi_51.Size = New System.Drawing.Size(1, 1)
        Me._alberi_51.TabIndex = 143
        Me._alberi_51.TabStop = False
        '
        '_cittA_0
        '
        Me._cittA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._cittA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cittA_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cittA_0.ForeColor = System.Drawing.Color.Yellow
        Me.cittA.SetIndex(Me._cittA_0, CType(0, Short))
        Me._cittA_0.Location = New System.Drawing.Point(296, 448)
        Me._cittA_0.Name = "_cittA_0"
        Me._cittA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cittA_0.Size = New System.Drawing.Size(97, 25)
        Me._cittA_0.TabIndex = 12
        Me._cittA_0.Text = "  .. ..' .. .. .'. '., '- .'..-'..'..'.. .'   .~..'.,.  .."
        '
        '_alberi_56
        '
        Me._alberi_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_56.Image = CType(resources.GetObject("_alberi_56.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_56, CType(56, Short))
        Me._alberi_56.Location = New System.Drawing.Point(-11, 521)
        Me._alberi_56.Name = "_alberi_56"
        Me._alberi_56.Size = New System.Drawing.Size(1, 1)
        Me._alberi_56.TabIndex = 144
        Me._alberi_56.TabStop = False
        '
        '_alberi_55
        '
        Me._alberi_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_55.Image = CType(resources.GetObject("_alberi_55.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_55, CType(55, Short))
        Me._alberi_55.Location = New System.Drawing.Point(773, 380)
        Me._alberi_55.Name = "_alberi_55"
        Me._alberi_55.Size = New System.Drawing.Size(1, 1)
        Me._alberi_55.TabIndex = 145
        Me._alberi_55.TabStop = False
        '
        '_alberi_54
        '
        Me._alberi_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_54.Image = CType(resources.GetObject("_alberi_54.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_54, CType(54, Short))
        Me._alberi_54.Location = New System.Drawing.Point(301, 569)
        Me._alberi_54.Name = "_alberi_54"
        Me._alberi_54.Size = New System.Drawing.Size(1, 1)
        Me._alberi_54.TabIndex = 146
        Me._alberi_54.TabStop = False
        '
        '_alberi_53
        '
        Me._alberi_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_53.Image = CType(resources.GetObject("_alberi_53.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_53, CType(53, Short))
        Me._alberi_53.Location = New System.Drawing.Point(37, 380)
        Me._alberi_53.Name = "_alberi_53"
        Me._alberi_53.Size = New System.Drawing.Size(1, 1)
        Me._alberi_53.TabIndex = 147
        Me._alberi_53.TabStop = False
        '
        '_alberi_52
        '
        Me._alberi_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_52.Image = CType(resources.GetObject("_alberi_52.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_52, CType(52, Short))
        Me._alberi_52.Location = New System.Drawing.Point(83, 253)
        Me._alberi_52.Name = "_alberi_52"
        Me._alberi_52.Size = New System.Drawing.Size(1, 1)
        Me._alberi_52.TabIndex = 148
        Me._alberi_52.TabStop = False
        '
        '_alberi_50
        '
        Me._alberi_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_50.Image = CType(resources.GetObject("_alberi_50.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_50, CType(50, Short))
        Me._alberi_50.Location = New System.Drawing.Point(483, 36)
        Me._alberi_50.Name = "_alberi_50"
        Me._alberi_50.Size = New System.Drawing.Size(1, 1)
        Me._alberi_50.TabIndex = 149
        Me._alberi_50.TabStop = False
        '
        '_alberi_49
        '
        Me._alberi_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_49.Image = CType(resources.GetObject("_alberi_49.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_49, CType(49, Short))
        Me._alberi_49.Location = New System.Drawing.Point(541, 57)
        Me._alberi_49.Name = "_alberi_49"
        Me._alberi_49.Size = New System.Drawing.Size(1, 1)
        Me._alberi_49.TabIndex = 150
        Me._alberi_49.TabStop = False
        '
        '_alberi_48
        '
        Me._alberi_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_48.Image = CType(resources.GetObject("_alberi_48.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_48, CType(48, Short))
        Me._alberi_48.Location = New System.Drawing.Point(668, 27)
        Me._alberi_48.Name = "_alberi_48"
        Me._alberi_48.Size = New System.Drawing.Size(1, 1)
        Me._alberi_48.TabIndex = 151
        Me._alberi_48.TabStop = False
        '
        '_alberi_47
        '
        Me._alberi_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_47.Image = CType(resources.GetObject("_alberi_47.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_47, CType(47, Short))
        Me._alberi_47.Location = New System.Drawing.Point(724, 18)
        Me._alberi_47.Name = "_alberi_47"
        Me._alberi_47.Size = New System.Drawing.Size(1, 1)
        Me._alberi_47.TabIndex = 152
        Me._alberi_47.TabStop = False
        '
        '_alberi_46
        '
        Me._alberi_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_46.Image = CType(resources.GetObject("_alberi_46.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_46, CType(46, Short))
        Me._alberi_46.Location = New System.Drawing.Point(225, 127)
        Me._alberi_46.Name = "_alberi_46"
        Me._alberi_46.Size = New System.Drawing.Size(1, 1)
        Me._alberi_46.TabIndex = 153
        Me._alberi_46.TabStop = False
        '
        '_alberi_45
        '
        Me._alberi_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_45.Image = CType(resources.GetObject("_alberi_45.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_45, CType(45, Short))
        Me._alberi_45.Location = New System.Drawing.Point(88, 24)
        Me._alberi_45.Name = "_alberi_45"
        Me._alberi_45.Size = New System.Drawing.Size(1, 1)
        Me._alberi_45.TabIndex = 154
        Me._alberi_45.TabStop = False
        '
        '_alberi_44
        '
        Me._alberi_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_44.Image = CType(resources.GetObject("_alberi_44.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_44, CType(44, Short))
        Me._alberi_44.Location = New System.Drawing.Point(325, 109)
        Me._alberi_44.Name = "_alberi_44"
        Me._alberi_44.Size = New System.Drawing.Size(1, 1)
        Me._alberi_44.TabIndex = 155
        Me._alberi_44.TabStop = False
        '
        '_alberi_43
        '
        Me._alberi_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_43.Image = CType(resources.GetObject("_alberi_43.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_43, CType(43, Short))
        Me._alberi_43.Location = New System.Drawing.Point(529, 462)
        Me._alberi_43.Name = "_alberi_43"
        Me._alberi_43.Size = New System.Drawing.Size(1, 1)
        Me._alberi_43.TabIndex = 156
        Me._alberi_43.TabStop = False
        '
        '_alberi_42
        '
        Me._alberi_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_42.Image = CType(resources.GetObject("_alberi_42.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_42, CType(42, Short))
        Me._alberi_42.Location = New System.Drawing.Point(473, 434)
        Me._alberi_42.Name = "_alberi_42"
        Me._alberi_42.Size = New System.Drawing.Size(1, 1)
        Me._alberi_42.TabIndex = 157
        Me._alberi_42.TabStop = False
        '
        '_alberi_41
        '
        Me._alberi_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_41.Image = CType(resources.GetObject("_alberi_41.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_41, CType(41, Short))
        Me._alberi_41.Location = New System.Drawing.Point(418, 434)
        Me._alberi_41.Name = "_alberi_41"
        Me._alberi_41.Size = New System.Drawing.Size(1, 1)
        Me._alberi_41.TabIndex = 158
        Me._alberi_41.TabStop = False
        '
        '_alberi_40
        '
        Me._alberi_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_40.Image = CType(resources.GetObject("_alberi_40.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_40, CType(40, Short))
        Me._alberi_40.Location = New System.Drawing.Point(-2, 171)
        Me._alberi_40.Name = "_alberi_40"
        Me._alberi_40.Size = New System.Drawing.Size(1, 1)
        Me._alberi_40.TabIndex = 159
        Me._alberi_40.TabStop = False
        '
        '_alberi_39
        '
        Me._alberi_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_39.Image = CType(resources.GetObject("_alberi_39.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_39, CType(39, Short))
        Me._alberi_39.Location = New System.Drawing.Point(56, 171)
        Me._alberi_39.Name = "_alberi_39"
        Me._alberi_39.Size = New System.Drawing.Size(1, 1)
        Me._alberi_39.TabIndex = 160
        Me._alberi_39.TabStop = False
        '
        '_alberi_38
        '
        Me._alberi_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_38.Image = CType(resources.GetObject("_alberi_38.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_38, CType(38, Short))
        Me._alberi_38.Location = New System.Drawing.Point(772, -12)
        Me._alberi_38.Name = "_alberi_38"
        Me._alberi_38.Size = New System.Drawing.Size(1, 1)
        Me._alberi_38.TabIndex = 161
        Me._alberi_38.TabStop = False
        '
        '_alberi_37
        '
        Me._alberi_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_37.Image = CType(resources.GetObject("_alberi_37.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_37, CType(37, Short))
        Me._alberi_37.Location = New System.Drawing.Point(752, 307)
        Me._alberi_37.Name = "_alberi_37"
        Me._alberi_37.Size = New System.Drawing.Size(1, 1)
        Me._alberi_37.TabIndex = 162
        Me._alberi_37.TabStop = False
        '
        '_alberi_36
        '
        Me._alberi_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_36.Image = CType(resources.GetObject("_alberi_36.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_36, CType(36, Short))
        Me._alberi_36.Location = New System.Drawing.Point(696, 307)
        Me._alberi_36.Name = "_alberi_36"
        Me._alberi_36.Size = New System.Drawing.Size(1, 1)
        Me._alberi_36.TabIndex = 163
        Me._alberi_36.TabStop = False
        '
        '_alberi_35
        '
        Me._alberi_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_35.Image = CType(resources.GetObject("_alberi_35.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_35, CType(35, Short))
        Me._alberi_35.Location = New System.Drawing.Point(260, 380)
        Me._alberi_35.Name = "_alberi_35"
        Me._alberi_35.Size = New System.Drawing.Size(1, 1)
        Me._alberi_35.TabIndex = 164
        Me._alberi_35.TabStop = False
        '
        '_alberi_34
        '
        Me._alberi_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_34.Image = CType(resources.GetObject("_alberi_34.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_34, CType(34, Short))
        Me._alberi_34.Location = New System.Drawing.Point(176, 212)
        Me._alberi_34.Name = "_alberi_34"
        Me._alberi_34.Size = New System.Drawing.Size(1, 1)
        Me._alberi_34.TabIndex = 165
        Me._alberi_34.TabStop = False
        '
        '_alberi_33
        '
        Me._alberi_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_33.Image = CType(resources.GetObject("_alberi_33.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_33, CType(33, Short))
        Me._alberi_33.Location = New System.Drawing.Point(204, 380)
        Me._alberi_33.Name = "_alberi_33"
        Me._alberi_33.Size = New System.Drawing.Size(1, 1)
        Me._alberi_33.TabIndex = 166
        Me._alberi_33.TabStop = False
        '
        '_alberi_32
        '
        Me._alberi_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_32.Image = CType(resources.GetObject("_alberi_32.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_32, CType(32, Short))
        Me._alberi_32.Location = New System.Drawing.Point(342, 479)
        Me._alberi_32.Name = "_alberi_32"
        Me._alberi_32.Size = New System.Drawing.Size(1, 1)
        Me._alberi_32.TabIndex = 167
        Me._alberi_32.TabStop = False
        '
        '_alberi_31
        '
        Me._alberi_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_31.Image = CType(resources.GetObject("_alberi_31.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_31, CType(31, Short))
        Me._alberi_31.Location = New System.Drawing.Point(135, 251)
        Me._alberi_31.Name = "_alberi_31"
        Me._alberi_31.Size = New System.Drawing.Size(1, 1)
        Me._alberi_31.TabIndex = 168
        Me._alberi_31.TabStop = False
        '
        '_alberi_30
        '
        Me._alberi_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_30.Image = CType(resources.GetObject("_alberi_30.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_30, CType(30, Short))
        Me._alberi_30.Location = New System.Drawing.Point(575, 307)
        Me._alberi_30.Name = "_alberi_30"
        Me._alberi_30.Size = New System.Drawing.Size(1, 1)
        Me._alberi_30.TabIndex = 169
        Me._alberi_30.TabStop = False
        '
        '_alberi_29
        '
        Me._alberi_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_29.Image = CType(resources.GetObject("_alberi_29.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_29, CType(29, Short))
        Me._alberi_29.Location = New System.Drawing.Point(705, 171)
        Me._alberi_29.Name = "_alberi_29"
        Me._alberi_29.Size = New System.Drawing.Size(1, 1)
        Me._alberi_29.TabIndex = 170
        Me._alberi_29.TabStop = False
        '
        '_alberi_57
        '
        Me._alberi_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_57.Image = CType(resources.GetObject("_alberi_57.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_57, CType(57, Short))
        Me._alberi_57.Location = New System.Drawing.Point(261, 53)
        Me._alberi_57.Name = "_alberi_57"
        Me._alberi_57.Size = New System.Drawing.Size(1, 1)
        Me._alberi_57.TabIndex = 171
        Me._alberi_57.TabStop = False
        '
        '_alberi_27
        '
        Me._alberi_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_27.Image = CType(resources.GetObject("_alberi_27.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_27, CType(27, Short))
        Me._alberi_27.Location = New System.Drawing.Point(189, 34)
        Me._alberi_27.Name = "_alberi_27"
        Me._alberi_27.Size = New System.Drawing.Size(1, 1)
        Me._alberi_27.TabIndex = 172
        Me._alberi_27.TabStop = False
        '
        '_alberi_26
        '
        Me._alberi_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_26.Image = CType(resources.GetObject("_alberi_26.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_26, CType(26, Short))
        Me._alberi_26.Location = New System.Drawing.Point(325, 54)
        Me._alberi_26.Name = "_alberi_26"
        Me._alberi_26.Size = New System.Drawing.Size(1, 1)
        Me._alberi_26.TabIndex = 173
        Me._alberi_26.TabStop = False
        '
        '_alberi_25
        '
        Me._alberi_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_25.Image = CType(resources.GetObject("_alberi_25.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_25, CType(25, Short))
        Me._alberi_25.Location = New System.Drawing.Point(654, 158)
        Me._alberi_25.Name = "_alberi_25"
        Me._alberi_25.Size = New System.Drawing.Size(1, 1)
        Me._alberi_25.TabIndex = 174
        Me._alberi_25.TabStop = False
        '
        '_alberi_24
        '
        Me._alberi_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_24.Image = CType(resources.GetObject("_alberi_24.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_24, CType(24, Short))
        Me._alberi_24.Location = New System.Drawing.Point(492, 181)
        Me._alberi_24.Name = "_alberi_24"
        Me._alberi_24.Size = New System.Drawing.Size(1, 1)
        Me._alberi_24.TabIndex = 175
        Me._alberi_24.TabStop = False
        '
        '_alberi_23
        '
        Me._alberi_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_23.Image = CType(resources.GetObject("_alberi_23.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_23, CType(23, Short))
        Me._alberi_23.Location = New System.Drawing.Point(462, 297)
        Me._alberi_23.Name = "_alberi_23"
        Me._alberi_23.Size = New System.Drawing.Size(1, 1)
        Me._alberi_23.TabIndex = 176
        Me._alberi_23.TabStop = False
        '
        '_alberi_22
        '
        Me._alberi_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_22.Image = CType(resources.GetObject("_alberi_22.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_22, CType(22, Short))
        Me._alberi_22.Location = New System.Drawing.Point(705, 85)
        Me._alberi_22.Name = "_alberi_22"
        Me._alberi_22.Size = New System.Drawing.Size(1, 1)
        Me._alberi_22.TabIndex = 177
        Me._alberi_22.TabStop = False
        '
        '_alberi_21
        '
        Me._alberi_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_21.Image = CType(resources.GetObject("_alberi_21.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_21, CType(21, Short))
        Me._alberi_21.Location = New System.Drawing.Point(361, 293)
        Me._alberi_21.Name = "_alberi_21"
        Me._alberi_21.Size = New System.Drawing.Size(1, 1)
        Me._alberi_21.TabIndex = 178
        Me._alberi_21.TabStop = False
        '
        '_alberi_20
        '
        Me._alberi_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_20.Image = CType(resources.GetObject("_alberi_20.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_20, CType(20, Short))
        Me._alberi_20.Location = New System.Drawing.Point(374, 78)
        Me._alberi_20.Name = "_alberi_20"
        Me._alberi_20.Size = New System.Drawing.Size(1, 1)
        Me._alberi_20.TabIndex = 179
        Me._alberi_20.TabStop = False
        '
        '_alberi_19
        '
        Me._alberi_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_19.Image = CType(resources.GetObject("_alberi_19.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_19, CType(19, Short))
        Me._alberi_19.Location = New System.Drawing.Point(547, 190)
        Me._alberi_19.Name = "_alberi_19"
        Me._alberi_19.Size = New System.Drawing.Size(1, 1)
        Me._alberi_19.TabIndex = 180
        Me._alberi_19.TabStop = False
        '
        '_alberi_18
        '
        Me._alberi_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_18.Image = CType(resources.GetObject("_alberi_18.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_18, CType(18, Short))
        Me._alberi_18.Location = New System.Drawing.Point(605, 163)
        Me._alberi_18.Name = "_alberi_18"
        Me._alberi_18.Size = New System.Drawing.Size(1, 1)
        Me._alberi_18.TabIndex = 181
        Me._alberi_18.TabStop = False
        '
        '_alberi_17
        '
        Me._alberi_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_17.Image = CType(resources.GetObject("_alberi_17.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_17, CType(17, Short))
        Me._alberi_17.Location = New System.Drawing.Point(761, 85)
        Me._alberi_17.Name = "_alberi_17"
        Me._alberi_17.Size = New System.Drawing.Size(1, 1)
        Me._alberi_17.TabIndex = 182
        Me._alberi_17.TabStop = False
        '
        '_alberi_16
        '
        Me._alberi_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_16.Image = CType(resources.GetObject("_alberi_16.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_16, CType(16, Short))
        Me._alberi_16.Location = New System.Drawing.Point(372, 335)
        Me._alberi_16.Name = "_alberi_16"
        Me._alberi_16.Size = New System.Drawing.Size(1, 1)
        Me._alberi_16.TabIndex = 183
        Me._alberi_16.TabStop = False
        '
        '_alberi_15
        '
        Me._alberi_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_15.Image = CType(resources.GetObject("_alberi_15.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_15, CType(15, Short))
        Me._alberi_15.Location = New System.Drawing.Point(508, 307)
        Me._alberi_15.Name = "_alberi_15"
        Me._alberi_15.Size = New System.Drawing.Size(1, 1)
        Me._alberi_15.TabIndex = 184
        Me._alberi_15.TabStop = False
        '
        '_alberi_14
        '
        Me._alberi_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_14.Image = CType(resources.GetObject("_alberi_14.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_14, CType(14, Short))
        Me._alberi_14.Location = New System.Drawing.Point(427, 352)
        Me._alberi_14.Name = "_alberi_14"
        Me._alberi_14.Size = New System.Drawing.Size(1, 1)
        Me._alberi_14.TabIndex = 185
        Me._alberi_14.TabStop = False
        '
        '_alberi_13
        '
        Me._alberi_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_13.Image = CType(resources.GetObject("_alberi_13.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_13, CType(13, Short))
        Me._alberi_13.Location = New System.Drawing.Point(492, 380)
        Me._alberi_13.Name = "_alberi_13"
        Me._alberi_13.Size = New System.Drawing.Size(1, 1)
        Me._alberi_13.TabIndex = 186
        Me._alberi_13.TabStop = False
        '
        '_alberi_12
        '
        Me._alberi_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_12.Image = CType(resources.GetObject("_alberi_12.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_12, CType(12, Short))
        Me._alberi_12.Location = New System.Drawing.Point(557, 389)
        Me._alberi_12.Name = "_alberi_12"
        Me._alberi_12.Size = New System.Drawing.Size(1, 1)
        Me._alberi_12.TabIndex = 187
        Me._alberi_12.TabStop = False
        '
        '_alberi_11
        '
        Me._alberi_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_11.Image = CType(resources.GetObject("_alberi_11.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_11, CType(11, Short))
        Me._alberi_11.Location = New System.Drawing.Point(622, 398)
        Me._alberi_11.Name = "_alberi_11"
        Me._alberi_11.Size = New System.Drawing.Size(1, 1)
        Me._alberi_11.TabIndex = 188
        Me._alberi_11.TabStop = False
        '
        '_alberi_10
        '
        Me._alberi_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_10.Image = CType(resources.GetObject("_alberi_10.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_10, CType(10, Short))
        Me._alberi_10.Location = New System.Drawing.Point(686, 417)
        Me._alberi_10.Name = "_alberi_10"
        Me._alberi_10.Size = New System.Drawing.Size(1, 1)
        Me._alberi_10.TabIndex = 189
        Me._alberi_10.TabStop = False
        '
        '_alberi_9
        '
        Me._alberi_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_9.Image = CType(resources.GetObject("_alberi_9.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_9, CType(9, Short))
        Me._alberi_9.Location = New System.Drawing.Point(766, 463)
        Me._alberi_9.Name = "_alberi_9"
        Me._alberi_9.Size = New System.Drawing.Size(1, 1)
        Me._alberi_9.TabIndex = 190
        Me._alberi_9.TabStop = False
        '
        '_alberi_8
        '
        Me._alberi_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_8.Image = CType(resources.GetObject("_alberi_8.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_8, CType(8, Short))
        Me._alberi_8.Location = New System.Drawing.Point(-16, 317)
        Me._alberi_8.Name = "_alberi_8"
        Me._alberi_8.Size = New System.Drawing.Size(1, 1)
        Me._alberi_8.TabIndex = 191
        Me._alberi_8.TabStop = False
        '
        '_alberi_7
        '
        Me._alberi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_7.Image = CType(resources.GetObject("_alberi_7.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_7, CType(7, Short))
        Me._alberi_7.Location = New System.Drawing.Point(269, 536)
        Me._alberi_7.Name = "_alberi_7"
        Me._alberi_7.Size = New System.Drawing.Size(1, 1)
        Me._alberi_7.TabIndex = 192
        Me._alberi_7.TabStop = False
        '
        '_alberi_6
        '
        Me._alberi_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_6.Image = CType(resources.GetObject("_alberi_6.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_6, CType(6, Short))
        Me._alberi_6.Location = New System.Drawing.Point(239, 8)
        Me._alberi_6.Name = "_alberi_6"
        Me._alberi_6.Size = New System.Drawing.Size(1, 1)
        Me._alberi_6.TabIndex = 193
        Me._alberi_6.TabStop = False
        '
        '_alberi_5
        '
        Me._alberi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_5.Image = CType(resources.GetObject("_alberi_5.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_5, CType(5, Short))
        Me._alberi_5.Location = New System.Drawing.Point(288, 9)
        Me._alberi_5.Name = "_alberi_5"
        Me._alberi_5.Size = New System.Drawing.Size(1, 1)
        Me._alberi_5.TabIndex = 194
        Me._alberi_5.TabStop = False
        '
        '_alberi_4
        '
        Me._alberi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_4.Image = CType(resources.GetObject("_alberi_4.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_4, CType(4, Short))
        Me._alberi_4.Location = New System.Drawing.Point(418, 272)
        Me._alberi_4.Name = "_alberi_4"
        Me._alberi_4.Size = New System.Drawing.Size(1, 1)
        Me._alberi_4.TabIndex = 195
        Me._alberi_4.TabStop = False
        '
        '_alberi_3
        '
        Me._alberi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_3.Image = CType(resources.GetObject("_alberi_3.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_3, CType(3, Short))
        Me._alberi_3.Location = New System.Drawing.Point(401, 8)
        Me._alberi_3.Name = "_alberi_3"
        Me._alberi_3.Size = New System.Drawing.Size(1, 1)
        Me._alberi_3.TabIndex = 196
        Me._alberi_3.TabStop = False
        '
        '_alberi_2
        '
        Me._alberi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_2.Image = CType(resources.GetObject("_alberi_2.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_2, CType(2, Short))
        Me._alberi_2.Location = New System.Drawing.Point(352, -8)
        Me._alberi_2.Name = "_alberi_2"
        Me._alberi_2.Size = New System.Drawing.Size(1, 1)
        Me._alberi_2.TabIndex = 197
        Me._alberi_2.TabStop = False
        '
        '_alberi_1
        '
        Me._alberi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_1.Image = CType(resources.GetObject("_alberi_1.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_1, CType(1, Short))
        Me._alberi_1.Location = New System.Drawing.Point(0, 100)
        Me._alberi_1.Name = "_alberi_1"
        Me._alberi_1.Size = New System.Drawing.Size(48, 41)
        Me._alberi_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._alberi_1.TabIndex = 198
        Me._alberi_1.TabStop = False
        '
        '_alberi_0
        '
        Me._alberi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._alberi_0.Image = CType(resources.GetObject("_alberi_0.Image"), System.Drawing.Image)
        Me.alberi.SetIndex(Me._alberi_0, CType(0, Short))
        Me._alberi_0.Location = New System.Drawing.Point(40, 139)
        Me._alberi_0.Name = "_alberi_0"
        Me._alberi_0.Size = New System.Drawing.Size(59, 17)
        Me._alberi_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._alberi_0.TabIndex = 199
        Me._alberi_0.TabStop = False
        '
        '_monti_9
        '
        Me._monti_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._monti_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._monti_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._monti_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.monti.SetIndex(Me._monti_9, CType(9, Short))
        Me._monti_9.Location = New System.Drawing.Point(648, 211)
        Me._monti_9.Name = "_monti_9"
        Me._monti_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._monti_9.Size = New System.Drawing.Size(73, 17)
        Me._monti_9.TabIndex = 11
        Me._monti_9.Text = "Nazareth"
        '
        '_monti_8
        '
        Me._monti_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._monti_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._monti_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._monti_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.monti.SetIndex(Me._monti_8, CType(8, Short))
        Me._monti_8.Location = New System.Drawing.Point(16, 488)
        Me._monti_8.Name = "_monti_8"
        Me._monti_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._monti_8.Size = New System.Drawing.Size(113, 17)
        Me._monti_8.TabIndex = 10
        Me._monti_8.Text = "JERUSALEM"
        '
        '_cittA_1
        '
        Me._cittA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._cittA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cittA_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cittA_1.ForeColor = System.Drawing.Color.Yellow
        Me.cittA.SetIndex(Me._cittA_1, CType(1, Short))
        Me._cittA_1.Location = New System.Drawing.Point(-20, 512)
        Me._cittA_1.Name = "_cittA_1"
        Me._cittA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cittA_1.Size = New System.Drawing.Size(129, 89)
        Me._cittA_1.TabIndex = 118
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(-2222, 480)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(880, 97)
        Me._Label1_1.TabIndex = 8
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(880, -16)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(81, 593)
        Me._Label1_0.TabIndex = 7
        Me._Label1_0.Text = "Label1"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Line1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Line1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Line1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(-2222, 480)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Line1_0.Size = New System.Drawing.Size(880, 97)
        Me._Line1_0.TabIndex = 8
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Line1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Line1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Line1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line1.SetIndex(Me._Line1_1, CType(1, Short))
        Me._Line1_1.Location = New System.Drawing.Point(-2222, 480)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Line1_1.Size = New System.Drawing.Size(880, 97)
        Me._Line1_1.TabIndex = 8
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Line1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Line1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Line1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
        Me._Line1_2.Location = New System.Drawing.Point(-2222, 480)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Line1_2.Size = New System.Drawing.Size(880, 97)
        Me._Line1_2.TabIndex = 8
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Line1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Line1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Line1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line1.SetIndex(Me._Line1_3, CType(3, Short))
        Me._Line1_3.Location = New System.Drawing.Point(-2222, 480)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Line1_3.Size = New System.Drawing.Size(880, 97)
        Me._Line1_3.TabIndex = 8
        '
        'LOADING
        '
        Me.LOADING.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LOADING.Location = New System.Drawing.Point(0, 0)
        Me.LOADING.Name = "LOADING"
        Me.LOADING.Size = New System.Drawing.Size(1200, 1000)
        Me.LOADING.TabIndex = 200
        Me.LOADING.Text = "USE MOUSE"
        Me.LOADING.UseVisualStyleBackColor = False
        '
        'GameForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(803, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.LOADING)
        Me.Controls.Add(Me._botto_1000)
        Me.Controls.Add(Me._botto_1001)
        Me.Controls.Add(Me._botto_1002)
        Me.Controls.Add(Me.prova)
        Me.Controls.Add(Me._botto_1003)
        Me.Controls.Add(Me._Quit_3)
        Me.Controls.Add(Me._Quit_4)
        Me.Controls.Add(Me._Quit_2)
        Me.Controls.Add(Me._colori_0)
        Me.Controls.Add(Me._colori_1)
        Me.Controls.Add(Me._colori_2)
        Me.Controls.Add(Me._Quit_0)
        Me.Controls.Add(Me._Quit_1)
        Me.Controls.Add(Me.hunter)
        Me.Controls.Add(Me._piedi_102)
        Me.Controls.Add(Me._piedi_101)
        Me.Controls.Add(Me._piedi_100)
        Me.Controls.Add(Me._piedi_99)
        Me.Controls.Add(Me._piedi_98)
        Me.Controls.Add(Me._piedi_97)
        Me.Controls.Add(Me._piedi_96)
        Me.Controls.Add(Me._piedi_95)
        Me.Controls.Add(Me._piedi_94)
        Me.Controls.Add(Me._piedi_93)
        Me.Controls.Add(Me._piedi_92)
        Me.Controls.Add(Me._piedi_91)
        Me.Controls.Add(Me._piedi_90)
        Me.Controls.Add(Me._piedi_89)
        Me.Controls.Add(Me._piedi_88)
        Me.Controls.Add(Me._piedi_87)
        Me.Controls.Add(Me._piedi_86)
        Me.Controls.Add(Me._piedi_85)
        Me.Controls.Add(Me._piedi_84)
        Me.Controls.Add(Me._piedi_83)
        Me.Controls.Add(Me._piedi_82)
        Me.Controls.Add(Me._piedi_81)
        Me.Controls.Add(Me._piedi_80)
        Me.Controls.Add(Me._piedi_79)
        Me.Controls.Add(Me._piedi_78)
        Me.Controls.Add(Me._piedi_77)
        Me.Controls.Add(Me._piedi_76)
        Me.Controls.Add(Me._piedi_75)
        Me.Controls.Add(Me._piedi_74)
        Me.Controls.Add(Me._piedi_73)
        Me.Controls.Add(Me._piedi_72)
        Me.Controls.Add(Me._piedi_71)
        Me.Controls.Add(Me._piedi_70)
        Me.Controls.Add(Me._piedi_69)
        Me.Controls.Add(Me._piedi_68)
        Me.Controls.Add(Me._piedi_67)
        Me.Controls.Add(Me._piedi_66)
        Me.Controls.Add(Me._piedi_65)
        Me.Controls.Add(Me._piedi_64)
        Me.Controls.Add(Me._piedi_63)
        Me.Controls.Add(Me._piedi_62)
        Me.Controls.Add(Me._piedi_61)
        Me.Controls.Add(Me._piedi_60)
        Me.Controls.Add(Me._piedi_59)
        Me.Controls.Add(Me._piedi_58)
        Me.Controls.Add(Me._piedi_57)
        Me.Controls.Add(Me._piedi_56)
        Me.Controls.Add(Me._piedi_55)
        Me.Controls.Add(Me._piedi_54)
        Me.Controls.Add(Me._piedi_53)
        Me.Controls.Add(Me._piedi_52)
        Me.Controls.Add(Me._piedi_51)
        Me.Controls.Add(Me._piedi_50)
        Me.Controls.Add(Me._piedi_49)
        Me.Controls.Add(Me._piedi_48)
        Me.Controls.Add(Me._piedi_47)
        Me.Controls.Add(Me._piedi_46)
        Me.Controls.Add(Me._piedi_45)
        Me.Controls.Add(Me._piedi_44)
        Me.Controls.Add(Me._piedi_43)
        Me.Controls.Add(Me._piedi_42)
        Me.Controls.Add(Me._piedi_41)
        Me.Controls.Add(Me._piedi_40)
        Me.Controls.Add(Me._piedi_39)
        Me.Controls.Add(Me._piedi_38)
        Me.Controls.Add(Me._piedi_37)
        Me.Controls.Add(Me._piedi_36)
        Me.Controls.Add(Me._piedi_35)
        Me.Controls.Add(Me._piedi_34)
        Me.Controls.Add(Me._piedi_33)
        Me.Controls.Add(Me._piedi_32)
        Me.Controls.Add(Me._piedi_31)
        Me.Controls.Add(Me._piedi_30)
        Me.Controls.Add(Me._piedi_29)
        Me.Controls.Add(Me._piedi_28)
        Me.Controls.Add(Me._piedi_27)
        Me.Controls.Add(Me._piedi_26)
        Me.Controls.Add(Me._piedi_25)
        Me.Controls.Add(Me._piedi_24)
        Me.Controls.Add(Me._piedi_23)
        Me.Controls.Add(Me._piedi_22)
        Me.Controls.Add(Me._piedi_21)
        Me.Controls.Add(Me._piedi_20)
        Me.Controls.Add(Me._piedi_19)
        Me.Controls.Add(Me._piedi_18)
        Me.Controls.Add(Me._piedi_17)
        Me.Controls.Add(Me._piedi_16)
        Me.Controls.Add(Me._piedi_15)
        Me.Controls.Add(Me._piedi_14)
        Me.Controls.Add(Me._piedi_13)
        Me.Controls.Add(Me._piedi_12)
        Me.Controls.Add(Me._piedi_11)
        Me.Controls.Add(Me._piedi_10)
        Me.Controls.Add(Me._piedi_9)
        Me.Controls.Add(Me._piedi_8)
        Me.Controls.Add(Me._piedi_7)
        Me.Controls.Add(Me._piedi_6)
        Me.Controls.Add(Me._piedi_5)
        Me.Controls.Add(Me._piedi_4)
        Me.Controls.Add(Me._piedi_3)
        Me.Controls.Add(Me._piedi_2)
        Me.Controls.Add(Me._piedi_1)
        Me.Controls.Add(Me._piedi_0)
        Me.Controls.Add(Me._linea_0)
        Me.Controls.Add(Me._linea_1)
        Me.Controls.Add(Me._alberi_77)
        Me.Controls.Add(Me._alberi_76)
        Me.Controls.Add(Me._alberi_75)
        Me.Controls.Add(Me._alberi_74)
        Me.Controls.Add(Me._alberi_73)
        Me.Controls.Add(Me._alberi_72)
        Me.Controls.Add(Me._alberi_71)
        Me.Controls.Add(Me._alberi_70)
        Me.Controls.Add(Me._alberi_69)
        Me.Controls.Add(Me._alberi_68)
        Me.Controls.Add(Me._alberi_67)
        Me.Controls.Add(Me._alberi_66)
        Me.Controls.Add(Me._alberi_65)
        Me.Controls.Add(Me._alberi_64)
        Me.Controls.Add(Me._alberi_63)
        Me.Controls.Add(Me._alberi_62)
        Me.Controls.Add(Me._alberi_61)
        Me.Controls.Add(Me._alberi_60)
        Me.Controls.Add(Me._alberi_59)
        Me.Controls.Add(Me._alberi_58)
        Me.Controls.Add(Me._cittA_2)
        Me.Controls.Add(Me._piedi_103)
        Me.Controls.Add(Me._alberi_28)
        Me.Controls.Add(Me._alberi_51)
        Me.Controls.Add(Me._cittA_0)
        Me.Controls.Add(Me._alberi_56)
        Me.Controls.Add(Me._alberi_55)
        Me.Controls.Add(Me._alberi_54)
        Me.Controls.Add(Me._alberi_53)
        Me.Controls.Add(Me._alberi_52)
        Me.Controls.Add(Me._alberi_50)
        Me.Controls.Add(Me._alberi_49)
        Me.Controls.Add(Me._alberi_48)
        Me.Controls.Add(Me._alberi_47)
        Me.Controls.Add(Me._alberi_46)
        Me.Controls.Add(Me._alberi_45)
        Me.Controls.Add(Me._alberi_44)
        Me.Controls.Add(Me._alberi_43)
        Me.Controls.Add(Me._alberi_42)
        Me.Controls.Add(Me._alberi_41)
        Me.Controls.Add(Me._alberi_40)
        Me.Controls.Add(Me._alberi_39)
        Me.Controls.Add(Me._alberi_38)
        Me.Controls.Add(Me._alberi_37)
        Me.Controls.Add(Me._alberi_36)
        Me.Controls.Add(Me._alberi_35)
        Me.Controls.Add(Me._alberi_34)
        Me.Controls.Add(Me._alberi_33)
        Me.Controls.Add(Me._alberi_32)
        Me.Controls.Add(Me._alberi_31)
        Me.Controls.Add(Me._alberi_30)
        Me.Controls.Add(Me._alberi_29)
        Me.Controls.Add(Me._alberi_57)
        Me.Controls.Add(Me._alberi_27)
        Me.Controls.Add(Me._alberi_26)
        Me.Controls.Add(Me._alberi_25)
        Me.Controls.Add(Me._alberi_24)
        Me.Controls.Add(Me._alberi_23)
        Me.Controls.Add(Me._alberi_22)
        Me.Controls.Add(Me._alberi_21)
        Me.Controls.Add(Me._alberi_20)
        Me.Controls.Add(Me._alberi_19)
        Me.Controls.Add(Me._alberi_18)
        Me.Controls.Add(Me._alberi_17)
        Me.Controls.Add(Me._alberi_16)
        Me.Controls.Add(Me._alberi_15)
        Me.Controls.Add(Me._alberi_14)
        Me.Controls.Add(Me._alberi_13)
        Me.Controls.Add(Me._alberi_12)
        Me.Controls.Add(Me._alberi_11)
        Me.Controls.Add(Me._alberi_10)
        Me.Controls.Add(Me._alberi_9)
        Me.Controls.Add(Me._alberi_8)
        Me.Controls.Add(Me._alberi_7)
        Me.Controls.Add(Me._alberi_6)
        Me.Controls.Add(Me._alberi_5)
        Me.Controls.Add(Me._alberi_4)
        Me.Controls.Add(Me._alberi_3)
        Me.Controls.Add(Me._alberi_2)
        Me.Controls.Add(Me._alberi_1)
        Me.Controls.Add(Me._alberi_0)
        Me.Controls.Add(Me._monti_9)
        Me.Controls.Add(Me._monti_8)
        Me.Controls.Add(Me._cittA_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Line1_3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "GameForm2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me._alberi_77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._alberi_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alberi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.botto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cittA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colori, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.monti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piedi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
