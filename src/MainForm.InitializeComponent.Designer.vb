Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bass1 = New System.Windows.Forms.Button
        Me._sole_6 = New System.Windows.Forms.PictureBox
        Me._sole_7 = New System.Windows.Forms.PictureBox
        Me._sole_8 = New System.Windows.Forms.PictureBox
        Me._sole_9 = New System.Windows.Forms.PictureBox
        Me._sole_10 = New System.Windows.Forms.PictureBox
        Me._sole_11 = New System.Windows.Forms.PictureBox
        Me._sole_12 = New System.Windows.Forms.PictureBox
        Me.CodeTextBox12 = New System.Windows.Forms.TextBox
        Me.CodeTextBox11 = New System.Windows.Forms.TextBox
        Me.CodeTextBox10 = New System.Windows.Forms.TextBox
        Me.CodeTextBox9 = New System.Windows.Forms.TextBox
        Me.CodeTextBox8 = New System.Windows.Forms.TextBox
        Me.CodeTextBox7 = New System.Windows.Forms.TextBox
        Me.CodeTextBox6 = New System.Windows.Forms.TextBox
        Me.CodeTextBox5 = New System.Windows.Forms.TextBox
        Me.CodeTextBox4 = New System.Windows.Forms.TextBox
        Me.CodeTextBox3 = New System.Windows.Forms.TextBox
        Me.CodeTextBox2 = New System.Windows.Forms.TextBox
        Me.CodeTextBox1 = New System.Windows.Forms.TextBox
        Me.CodeTextBox0 = New System.Windows.Forms.TextBox
        Me.GoButton02 = New System.Windows.Forms.Button
        Me.GoButton12 = New System.Windows.Forms.Button
        Me.column1 = New System.Windows.Forms.TextBox
        Me.aiutoD = New System.Windows.Forms.TextBox
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.basso = New System.Windows.Forms.TextBox
        Me.BoardButton40 = New System.Windows.Forms.Button
        Me.BoardButton39 = New System.Windows.Forms.Button
        Me.BoardButton38 = New System.Windows.Forms.Button
        Me.BoardButton37 = New System.Windows.Forms.Button
        Me.BoardButton36 = New System.Windows.Forms.Button
        Me.BoardButton35 = New System.Windows.Forms.Button
        Me.BoardButton34 = New System.Windows.Forms.Button
        Me.BoardButton33 = New System.Windows.Forms.Button
        Me.BoardButton32 = New System.Windows.Forms.Button
        Me.BoardButton31 = New System.Windows.Forms.Button
        Me.BoardButton30 = New System.Windows.Forms.Button
        Me.BoardButton29 = New System.Windows.Forms.Button
        Me.BoardButton28 = New System.Windows.Forms.Button
        Me.BoardButton27 = New System.Windows.Forms.Button
        Me.BoardButton26 = New System.Windows.Forms.Button
        Me.BoardButton25 = New System.Windows.Forms.Button
        Me.BoardButton24 = New System.Windows.Forms.Button
        Me.BoardButton23 = New System.Windows.Forms.Button
        Me.BoardButton22 = New System.Windows.Forms.Button
        Me.BoardButton21 = New System.Windows.Forms.Button
        Me.BoardButton20 = New System.Windows.Forms.Button
        Me.BoardButton19 = New System.Windows.Forms.Button
        Me.BoardButton18 = New System.Windows.Forms.Button
        Me.BoardButton17 = New System.Windows.Forms.Button
        Me.BoardButton16 = New System.Windows.Forms.Button
        Me.BoardButton15 = New System.Windows.Forms.Button
        Me.BoardButton14 = New System.Windows.Forms.Button
        Me.BoardButton13 = New System.Windows.Forms.Button
        Me.BoardButton12 = New System.Windows.Forms.Button
        Me.BoardButton11 = New System.Windows.Forms.Button
        Me.BoardButton10 = New System.Windows.Forms.Button
        Me.BoardButton9 = New System.Windows.Forms.Button
        Me.BoardButton8 = New System.Windows.Forms.Button
        Me.BoardButton7 = New System.Windows.Forms.Button
        Me.BoardButton6 = New System.Windows.Forms.Button
        Me.BoardButton5 = New System.Windows.Forms.Button
        Me.BoardButton4 = New System.Windows.Forms.Button
        Me.BoardButton3 = New System.Windows.Forms.Button
        Me.BoardButton2 = New System.Windows.Forms.Button
        Me.BoardButton1 = New System.Windows.Forms.Button
        Me.GoButton22 = New System.Windows.Forms.Button
        Me.PROVA = New System.Windows.Forms.Button
        Me.BoardButton0 = New System.Windows.Forms.Button
        Me.MessageLabel02 = New System.Windows.Forms.Label
        Me.MessageLabel12 = New System.Windows.Forms.Label
        Me.rifres = New System.Windows.Forms.PictureBox
        Me._Quit_3 = New System.Windows.Forms.Label
        Me._Quit_4 = New System.Windows.Forms.Label
        Me._Quit_5 = New System.Windows.Forms.Label
        Me._Quit_0 = New System.Windows.Forms.Label
        Me._Quit_1 = New System.Windows.Forms.Label
        Me._Quit_2 = New System.Windows.Forms.Label
        Me.CONTRLS = New System.Windows.Forms.Label
        Me._biscia_4 = New System.Windows.Forms.PictureBox
        Me._biscia_3 = New System.Windows.Forms.PictureBox
        Me._biscia_2 = New System.Windows.Forms.PictureBox
        Me._biscia_1 = New System.Windows.Forms.PictureBox
        Me._fiumi_1000 = New System.Windows.Forms.PictureBox
        Me.StatusLabel0 = New System.Windows.Forms.Label
        Me.StatusLabel1 = New System.Windows.Forms.Label
        Me.StatusLabel8 = New System.Windows.Forms.Label
        Me._sole_5 = New System.Windows.Forms.PictureBox
        Me._quadri_0 = New System.Windows.Forms.PictureBox
        Me._cuore_5 = New System.Windows.Forms.PictureBox
        Me._cuore_6 = New System.Windows.Forms.PictureBox
        Me._cuore_7 = New System.Windows.Forms.PictureBox
        Me._cuore_8 = New System.Windows.Forms.PictureBox
        Me._cuore_9 = New System.Windows.Forms.PictureBox
        Me._cuore_10 = New System.Windows.Forms.PictureBox
        Me._cuore_11 = New System.Windows.Forms.PictureBox
        Me._cuore_12 = New System.Windows.Forms.PictureBox
        Me._cuore_13 = New System.Windows.Forms.PictureBox
        Me._cuore_14 = New System.Windows.Forms.PictureBox
        Me._cuore_15 = New System.Windows.Forms.PictureBox
        Me._cuore_16 = New System.Windows.Forms.PictureBox
        Me._cuore_17 = New System.Windows.Forms.PictureBox
        Me._cuore_18 = New System.Windows.Forms.PictureBox
        Me._cuore_19 = New System.Windows.Forms.PictureBox
        Me._cuore_20 = New System.Windows.Forms.PictureBox
        Me._cuore_21 = New System.Windows.Forms.PictureBox
        Me._cuore_22 = New System.Windows.Forms.PictureBox
        Me._cuore_23 = New System.Windows.Forms.PictureBox
        Me._cuore_24 = New System.Windows.Forms.PictureBox
        Me._cuore_25 = New System.Windows.Forms.PictureBox
        Me._cuore_26 = New System.Windows.Forms.PictureBox
        Me._cuore_27 = New System.Windows.Forms.PictureBox
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me._giallo_0 = New System.Windows.Forms.Label
        Me._fiumi_1005 = New System.Windows.Forms.PictureBox
        Me._fiumi_1003 = New System.Windows.Forms.PictureBox
        Me._fiumi_1004 = New System.Windows.Forms.PictureBox
        Me.StatusLabel7 = New System.Windows.Forms.Label
        Me._quadri_100 = New System.Windows.Forms.PictureBox
        Me._quadri_99 = New System.Windows.Forms.PictureBox
        Me._quadri_98 = New System.Windows.Forms.PictureBox
        Me._quadri_97 = New System.Windows.Forms.PictureBox
        Me._quadri_96 = New System.Windows.Forms.PictureBox
        Me._quadri_95 = New System.Windows.Forms.PictureBox
        Me._quadri_94 = New System.Windows.Forms.PictureBox
        Me._quadri_93 = New System.Windows.Forms.PictureBox
        Me._quadri_92 = New System.Windows.Forms.PictureBox
        Me._quadri_91 = New System.Windows.Forms.PictureBox
        Me._quadri_90 = New System.Windows.Forms.PictureBox
        Me._quadri_89 = New System.Windows.Forms.PictureBox
        Me._quadri_88 = New System.Windows.Forms.PictureBox
        Me._quadri_87 = New System.Windows.Forms.PictureBox
        Me._quadri_86 = New System.Windows.Forms.PictureBox
        Me._quadri_85 = New System.Windows.Forms.PictureBox
        Me._quadri_84 = New System.Windows.Forms.PictureBox
        Me._quadri_83 = New System.Windows.Forms.PictureBox
        Me._quadri_82 = New System.Windows.Forms.PictureBox
        Me._quadri_81 = New System.Windows.Forms.PictureBox
        Me._quadri_80 = New System.Windows.Forms.PictureBox
        Me._quadri_79 = New System.Windows.Forms.PictureBox
        Me._quadri_78 = New System.Windows.Forms.PictureBox
        Me._quadri_77 = New System.Windows.Forms.PictureBox
        Me._quadri_76 = New System.Windows.Forms.PictureBox
        Me._quadri_75 = New System.Windows.Forms.PictureBox
        Me._quadri_74 = New System.Windows.Forms.PictureBox
        Me._quadri_73 = New System.Windows.Forms.PictureBox
        Me._quadri_72 = New System.Windows.Forms.PictureBox
        Me._quadri_71 = New System.Windows.Forms.PictureBox
        Me._quadri_70 = New System.Windows.Forms.PictureBox
        Me._quadri_69 = New System.Windows.Forms.PictureBox
        Me._quadri_68 = New System.Windows.Forms.PictureBox
        Me._quadri_67 = New System.Windows.Forms.PictureBox
        Me._quadri_66 = New System.Windows.Forms.PictureBox
        Me._quadri_65 = New System.Windows.Forms.PictureBox
        Me._quadri_64 = New System.Windows.Forms.PictureBox
        Me._quadri_63 = New System.Windows.Forms.PictureBox
        Me._quadri_62 = New System.Windows.Forms.PictureBox
        Me._quadri_61 = New System.Windows.Forms.PictureBox
        Me._quadri_60 = New System.Windows.Forms.PictureBox
        Me._quadri_59 = New System.Windows.Forms.PictureBox
        Me._quadri_58 = New System.Windows.Forms.PictureBox
        Me._quadri_57 = New System.Windows.Forms.PictureBox
        Me._quadri_56 = New System.Windows.Forms.PictureBox
        Me._quadri_55 = New System.Windows.Forms.PictureBox
        Me._quadri_54 = New System.Windows.Forms.PictureBox
        Me._quadri_53 = New System.Windows.Forms.PictureBox
        Me._quadri_52 = New System.Windows.Forms.PictureBox
        Me._quadri_51 = New System.Windows.Forms.PictureBox
        Me._quadri_50 = New System.Windows.Forms.PictureBox
        Me._quadri_49 = New System.Windows.Forms.PictureBox
        Me._quadri_48 = New System.Windows.Forms.PictureBox
        Me._quadri_47 = New System.Windows.Forms.PictureBox
        Me._quadri_46 = New System.Windows.Forms.PictureBox
        Me._quadri_45 = New System.Windows.Forms.PictureBox
        Me._quadri_44 = New System.Windows.Forms.PictureBox
        Me._quadri_43 = New System.Windows.Forms.PictureBox
        Me._quadri_42 = New System.Windows.Forms.PictureBox
        Me._quadri_41 = New System.Windows.Forms.PictureBox
        Me._quadri_40 = New System.Windows.Forms.PictureBox
        Me._quadri_39 = New System.Windows.Forms.PictureBox
        Me._quadri_38 = New System.Windows.Forms.PictureBox
        Me._quadri_37 = New System.Windows.Forms.PictureBox
        Me._quadri_36 = New System.Windows.Forms.PictureBox
        Me._quadri_35 = New System.Windows.Forms.PictureBox
        Me._quadri_34 = New System.Windows.Forms.PictureBox
        Me._quadri_33 = New System.Windows.Forms.PictureBox
        Me._quadri_32 = New System.Windows.Forms.PictureBox
        Me._quadri_31 = New System.Windows.Forms.PictureBox
        Me._quadri_30 = New System.Windows.Forms.PictureBox
        Me._quadri_29 = New System.Windows.Forms.PictureBox
        Me._quadri_28 = New System.Windows.Forms.PictureBox
        Me._quadri_27 = New System.Windows.Forms.PictureBox
        Me._quadri_26 = New System.Windows.Forms.PictureBox
        Me._quadri_25 = New System.Windows.Forms.PictureBox
        Me._quadri_24 = New System.Windows.Forms.PictureBox
        Me._quadri_23 = New System.Windows.Forms.PictureBox
        Me._quadri_22 = New System.Windows.Forms.PictureBox
        Me._quadri_21 = New System.Windows.Forms.PictureBox
        Me._quadri_20 = New System.Windows.Forms.PictureBox
        Me._quadri_19 = New System.Windows.Forms.PictureBox
        Me._quadri_18 = New System.Windows.Forms.PictureBox
        Me._quadri_17 = New System.Windows.Forms.PictureBox
        Me._quadri_16 = New System.Windows.Forms.PictureBox
        Me._quadri_15 = New System.Windows.Forms.PictureBox
        Me._quadri_14 = New System.Windows.Forms.PictureBox
        Me._quadri_13 = New System.Windows.Forms.PictureBox
        Me._quadri_12 = New System.Windows.Forms.PictureBox
        Me._quadri_11 = New System.Windows.Forms.PictureBox
        Me._quadri_10 = New System.Windows.Forms.PictureBox
        Me._quadri_9 = New System.Windows.Forms.PictureBox
        Me._quadri_8 = New System.Windows.Forms.PictureBox
        Me._quadri_7 = New System.Windows.Forms.PictureBox
        Me._quadri_6 = New System.Windows.Forms.PictureBox
        Me._quadri_5 = New System.Windows.Forms.PictureBox
        Me._quadri_4 = New System.Windows.Forms.PictureBox
        Me._quadri_3 = New System.Windows.Forms.PictureBox
        Me._quadri_2 = New System.Windows.Forms.PictureBox
        Me._quadri_1 = New System.Windows.Forms.PictureBox
        Me._cuore_4 = New System.Windows.Forms.PictureBox
        Me._cuore_3 = New System.Windows.Forms.PictureBox
        Me._cuore_2 = New System.Windows.Forms.PictureBox
        Me._cuore_1 = New System.Windows.Forms.PictureBox
        Me._cuore_0 = New System.Windows.Forms.PictureBox
        Me._cuor2_3 = New System.Windows.Forms.PictureBox
        Me._cuor2_2 = New System.Windows.Forms.PictureBox
        Me._cuor2_1 = New System.Windows.Forms.PictureBox
        Me._cuor2_0 = New System.Windows.Forms.PictureBox
        Me._fame_4 = New System.Windows.Forms.PictureBox
        Me._fame_3 = New System.Windows.Forms.PictureBox
        Me._fame_2 = New System.Windows.Forms.PictureBox
        Me._fame_1 = New System.Windows.Forms.PictureBox
        Me._fame_0 = New System.Windows.Forms.PictureBox
        Me.StatusLabel6 = New System.Windows.Forms.Label
        Me._fiumi_1002 = New System.Windows.Forms.PictureBox
        Me._fiumi_1001 = New System.Windows.Forms.PictureBox
        Me._fiumi_999 = New System.Windows.Forms.PictureBox
        Me._fiumi_67 = New System.Windows.Forms.PictureBox
        Me._fiumi_66 = New System.Windows.Forms.PictureBox
        Me._fiumi_65 = New System.Windows.Forms.PictureBox
        Me._fiumi_64 = New System.Windows.Forms.PictureBox
        Me._fiumi_63 = New System.Windows.Forms.PictureBox
        Me._fiumi_62 = New System.Windows.Forms.PictureBox
        Me._fiumi_61 = New System.Windows.Forms.PictureBox
        Me._fiumi_60 = New System.Windows.Forms.PictureBox
        Me._fiumi_59 = New System.Windows.Forms.PictureBox
        Me._fiumi_58 = New System.Windows.Forms.PictureBox
        Me._fiumi_57 = New System.Windows.Forms.PictureBox
        Me._fiumi_56 = New System.Windows.Forms.PictureBox
        Me._fiumi_55 = New System.Windows.Forms.PictureBox
        Me._fiumi_54 = New System.Windows.Forms.PictureBox
        Me._fiumi_53 = New System.Windows.Forms.PictureBox
        Me._fiumi_52 = New System.Windows.Forms.PictureBox
        Me._fiumi_51 = New System.Windows.Forms.PictureBox
        Me._fiumi_50 = New System.Windows.Forms.PictureBox
        Me._fiumi_49 = New System.Windows.Forms.PictureBox
        Me._fiumi_48 = New System.Windows.Forms.PictureBox
        Me._fiumi_47 = New System.Windows.Forms.PictureBox
        Me._fiumi_46 = New System.Windows.Forms.PictureBox
        Me._fiumi_45 = New System.Windows.Forms.PictureBox
        Me._fiumi_44 = New System.Windows.Forms.PictureBox
        Me._fiumi_43 = New System.Windows.Forms.PictureBox
        Me._fiumi_42 = New System.Windows.Forms.PictureBox
        Me._fiumi_41 = New System.Windows.Forms.PictureBox
        Me._fiumi_40 = New System.Windows.Forms.PictureBox
        Me._fiumi_39 = New System.Windows.Forms.PictureBox
        Me._fiumi_38 = New System.Windows.Forms.PictureBox
        Me._fiumi_37 = New System.Windows.Forms.PictureBox
        Me._fiumi_36 = New System.Windows.Forms.PictureBox
        Me._fiumi_35 = New System.Windows.Forms.PictureBox
        Me._fiumi_34 = New System.Windows.Forms.PictureBox
        Me._fiumi_33 = New System.Windows.Forms.PictureBox
        Me._fiumi_32 = New System.Windows.Forms.PictureBox
        Me._fiumi_31 = New System.Windows.Forms.PictureBox
        Me._fiumi_30 = New System.Windows.Forms.PictureBox
        Me._fiumi_29 = New System.Windows.Forms.PictureBox
        Me._fiumi_28 = New System.Windows.Forms.PictureBox
        Me._fiumi_27 = New System.Windows.Forms.PictureBox
        Me._fiumi_26 = New System.Windows.Forms.PictureBox
        Me._fiumi_25 = New System.Windows.Forms.PictureBox
        Me._fiumi_24 = New System.Windows.Forms.PictureBox
        Me._fiumi_23 = New System.Windows.Forms.PictureBox
        Me._fiumi_22 = New System.Windows.Forms.PictureBox
        Me._fiumi_21 = New System.Windows.Forms.PictureBox
        Me._fiumi_20 = New System.Windows.Forms.PictureBox
        Me._fiumi_19 = New System.Windows.Forms.PictureBox
        Me._fiumi_18 = New System.Windows.Forms.PictureBox
        Me._fiumi_17 = New System.Windows.Forms.PictureBox
        Me._fiumi_16 = New System.Windows.Forms.PictureBox
        Me._fiumi_15 = New System.Windows.Forms.PictureBox
        Me._fiumi_14 = New System.Windows.Forms.PictureBox
        Me._fiumi_13 = New System.Windows.Forms.PictureBox
        Me._fiumi_12 = New System.Windows.Forms.PictureBox
        Me._fiumi_11 = New System.Windows.Forms.PictureBox
        Me._fiumi_10 = New System.Windows.Forms.PictureBox
        Me._fiumi_9 = New System.Windows.Forms.PictureBox
        Me._fiumi_8 = New System.Windows.Forms.PictureBox
        Me._fiumi_7 = New System.Windows.Forms.PictureBox
        Me._fiumi_6 = New System.Windows.Forms.PictureBox
        Me._fiumi_5 = New System.Windows.Forms.PictureBox
        Me._fiumi_4 = New System.Windows.Forms.PictureBox
        Me._fiumi_3 = New System.Windows.Forms.PictureBox
        Me._fiumi_2 = New System.Windows.Forms.PictureBox
        Me._fiumi_1 = New System.Windows.Forms.PictureBox
        Me._giallo_1 = New System.Windows.Forms.Label
        Me._giallo_2 = New System.Windows.Forms.Label
        Me._giallo_3 = New System.Windows.Forms.Label
        Me._sole_4 = New System.Windows.Forms.PictureBox
        Me._sole_3 = New System.Windows.Forms.PictureBox
        Me._sole_2 = New System.Windows.Forms.PictureBox
        Me._sole_1 = New System.Windows.Forms.PictureBox
        Me.RowLabel = New System.Windows.Forms.Label
        Me.StatusLabel5 = New System.Windows.Forms.Label
        Me.wisdom = New System.Windows.Forms.Label
        Me.StatusLabel4 = New System.Windows.Forms.Label
        Me.StatusLabel3 = New System.Windows.Forms.Label
        Me.Quit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.biscia = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.MarkLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ActionButtons = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.HelpPageBoxes = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.cuor2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.cuore = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.HungerPictures = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.fiumi = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.StatusLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ListPageButtons = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.quadri = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.giallo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SunPictures = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.EntryBox = New System.Windows.Forms.TextBox
        CType(Me._sole_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rifres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._biscia_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._biscia_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._biscia_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._biscia_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1005, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1004, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._quadri_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuore_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuor2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuor2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuor2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._cuor2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fame_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fame_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fame_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fame_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1002, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_999, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._fiumi_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._sole_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.biscia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpPageBoxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cuor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cuore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HungerPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fiumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListPageButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.quadri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.giallo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SunPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bass1
        '
        Me.bass1.BackColor = System.Drawing.SystemColors.Control
        Me.bass1.Cursor = System.Windows.Forms.Cursors.Default
        Me.bass1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bass1.Location = New System.Drawing.Point(-666, 558)
        Me.bass1.Name = "bass1"
        Me.bass1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bass1.Size = New System.Drawing.Size(49, 17)
        Me.bass1.TabIndex = 72
        Me.bass1.Text = "List all.."
        Me.bass1.UseVisualStyleBackColor = False
        '
        '_sole_6
        '
        Me._sole_6.BackColor = System.Drawing.Color.White
        Me._sole_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_6, CType(6, Short))
        Me._sole_6.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_6.Name = "_sole_6"
        Me._sole_6.Size = New System.Drawing.Size(43, 43)
        Me._sole_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_6.TabIndex = 81
        Me._sole_6.TabStop = False
        '
        '_sole_7
        '
        Me._sole_7.BackColor = System.Drawing.Color.White
        Me._sole_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_7, CType(7, Short))
        Me._sole_7.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_7.Name = "_sole_7"
        Me._sole_7.Size = New System.Drawing.Size(43, 43)
        Me._sole_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_7.TabIndex = 81
        Me._sole_7.TabStop = False
        '
        '_sole_8
        '
        Me._sole_8.BackColor = System.Drawing.Color.White
        Me._sole_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_8, CType(8, Short))
        Me._sole_8.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_8.Name = "_sole_8"
        Me._sole_8.Size = New System.Drawing.Size(43, 43)
        Me._sole_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_8.TabIndex = 81
        Me._sole_8.TabStop = False
        '
        '_sole_9
        '
        Me._sole_9.BackColor = System.Drawing.Color.White
        Me._sole_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_9, CType(9, Short))
        Me._sole_9.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_9.Name = "_sole_9"
        Me._sole_9.Size = New System.Drawing.Size(43, 43)
        Me._sole_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_9.TabIndex = 81
        Me._sole_9.TabStop = False
        '
        '_sole_10
        '
        Me._sole_10.BackColor = System.Drawing.Color.White
        Me._sole_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_10, CType(10, Short))
        Me._sole_10.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_10.Name = "_sole_10"
        Me._sole_10.Size = New System.Drawing.Size(43, 43)
        Me._sole_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_10.TabIndex = 81
        Me._sole_10.TabStop = False
        '
        '_sole_11
        '
        Me._sole_11.BackColor = System.Drawing.Color.White
        Me._sole_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_11, CType(11, Short))
        Me._sole_11.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_11.Name = "_sole_11"
        Me._sole_11.Size = New System.Drawing.Size(43, 43)
        Me._sole_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_11.TabIndex = 81
        Me._sole_11.TabStop = False
        '
        '_sole_12
        '
        Me._sole_12.BackColor = System.Drawing.Color.White
        Me._sole_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.SunPictures.SetIndex(Me._sole_12, CType(12, Short))
        Me._sole_12.Location = New System.Drawing.Point(-2222, 0)
        Me._sole_12.Name = "_sole_12"
        Me._sole_12.Size = New System.Drawing.Size(43, 43)
        Me._sole_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._sole_12.TabIndex = 81
        Me._sole_12.TabStop = False
        '
        'CodeTextBox12
        '
        Me.CodeTextBox12.AcceptsReturn = True
        Me.CodeTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CodeTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeTextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeTextBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox12, CType(12, Short))
        Me.CodeTextBox12.Location = New System.Drawing.Point(0, 557)
        Me.CodeTextBox12.MaxLength = 0
        Me.CodeTextBox12.Multiline = True
        Me.CodeTextBox12.Name = "CodeTextBox12"
        Me.CodeTextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox12.ShortcutsEnabled = False
        Me.CodeTextBox12.Size = New System.Drawing.Size(9999, 5)
        Me.CodeTextBox12.TabIndex = 67
        '
        'CodeTextBox11
        '
        Me.CodeTextBox11.AcceptsReturn = True
        Me.CodeTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CodeTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeTextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeTextBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox11, CType(11, Short))
        Me.CodeTextBox11.Location = New System.Drawing.Point(0, 0)
        Me.CodeTextBox11.MaxLength = 0
        Me.CodeTextBox11.Name = "CodeTextBox11"
        Me.CodeTextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox11.Size = New System.Drawing.Size(9999, 3)
        Me.CodeTextBox11.TabIndex = 66
        '
        'CodeTextBox10
        '
        Me.CodeTextBox10.AcceptsReturn = True
        Me.CodeTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CodeTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeTextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox10, CType(10, Short))
        Me.CodeTextBox10.Location = New System.Drawing.Point(821, 0)
        Me.CodeTextBox10.MaxLength = 0
        Me.CodeTextBox10.Multiline = True
        Me.CodeTextBox10.Name = "CodeTextBox10"
        Me.CodeTextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox10.Size = New System.Drawing.Size(5, 557)
        Me.CodeTextBox10.TabIndex = 65
        '
        'CodeTextBox9
        '
        Me.CodeTextBox9.AcceptsReturn = True
        Me.CodeTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CodeTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeTextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox9, CType(9, Short))
        Me.CodeTextBox9.Location = New System.Drawing.Point(0, 0)
        Me.CodeTextBox9.MaxLength = 0
        Me.CodeTextBox9.Multiline = True
        Me.CodeTextBox9.Name = "CodeTextBox9"
        Me.CodeTextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox9.Size = New System.Drawing.Size(5, 557)
        Me.CodeTextBox9.TabIndex = 64
        '
        'CodeTextBox8
        '
        Me.CodeTextBox8.AcceptsReturn = True
        Me.CodeTextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox8, CType(8, Short))
        Me.CodeTextBox8.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox8.MaxLength = 0
        Me.CodeTextBox8.Multiline = True
        Me.CodeTextBox8.Name = "CodeTextBox8"
        Me.CodeTextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox8.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox8.TabIndex = 67
        Me.CodeTextBox8.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CodeTextBox7
        '
        Me.CodeTextBox7.AcceptsReturn = True
        Me.CodeTextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox7, CType(7, Short))
        Me.CodeTextBox7.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox7.MaxLength = 0
        Me.CodeTextBox7.Multiline = True
        Me.CodeTextBox7.Name = "CodeTextBox7"
        Me.CodeTextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox7.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox7.TabIndex = 66
        Me.CodeTextBox7.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CodeTextBox6
        '
        Me.CodeTextBox6.AcceptsReturn = True
        Me.CodeTextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox6, CType(6, Short))
        Me.CodeTextBox6.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox6.MaxLength = 0
        Me.CodeTextBox6.Multiline = True
        Me.CodeTextBox6.Name = "CodeTextBox6"
        Me.CodeTextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox6.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox6.TabIndex = 65
        Me.CodeTextBox6.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CodeTextBox5
        '
        Me.CodeTextBox5.AcceptsReturn = True
        Me.CodeTextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox5, CType(5, Short))
        Me.CodeTextBox5.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox5.MaxLength = 0
        Me.CodeTextBox5.Multiline = True
        Me.CodeTextBox5.Name = "CodeTextBox5"
        Me.CodeTextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox5.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox5.TabIndex = 64
        Me.CodeTextBox5.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CodeTextBox4
        '
        Me.CodeTextBox4.AcceptsReturn = True
        Me.CodeTextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox4, CType(4, Short))
        Me.CodeTextBox4.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox4.MaxLength = 0
        Me.CodeTextBox4.Multiline = True
        Me.CodeTextBox4.Name = "CodeTextBox4"
        Me.CodeTextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox4.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox4.TabIndex = 63
        '
        'CodeTextBox3
        '
        Me.CodeTextBox3.AcceptsReturn = True
        Me.CodeTextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox3, CType(3, Short))
        Me.CodeTextBox3.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox3.MaxLength = 0
        Me.CodeTextBox3.Multiline = True
        Me.CodeTextBox3.Name = "CodeTextBox3"
        Me.CodeTextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox3.Size = New System.Drawing.Size(797, 1877)
        Me.CodeTextBox3.TabIndex = 62
        Me.CodeTextBox3.Text = resources.GetString("_co_3.Text")
        '
        'CodeTextBox2
        '
        Me.CodeTextBox2.AcceptsReturn = True
        Me.CodeTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox2, CType(2, Short))
        Me.CodeTextBox2.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox2.MaxLength = 0
        Me.CodeTextBox2.Multiline = True
        Me.CodeTextBox2.Name = "CodeTextBox2"
        Me.CodeTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox2.Size = New System.Drawing.Size(797, 1877)
        Me.CodeTextBox2.TabIndex = 61
        Me.CodeTextBox2.Text = resources.GetString("_co_2.Text")
        '
        'CodeTextBox1
        '
        Me.CodeTextBox1.AcceptsReturn = True
        Me.CodeTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox1, CType(1, Short))
        Me.CodeTextBox1.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox1.MaxLength = 0
        Me.CodeTextBox1.Multiline = True
        Me.CodeTextBox1.Name = "CodeTextBox1"
        Me.CodeTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox1.Size = New System.Drawing.Size(790, 1877)
        Me.CodeTextBox1.TabIndex = 60
        Me.CodeTextBox1.Text = resources.GetString("_co_1.Text")
        '
        'CodeTextBox0
        '
        Me.CodeTextBox0.AcceptsReturn = True
        Me.CodeTextBox0.BackColor = System.Drawing.SystemColors.Window
        Me.CodeTextBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CodeTextBox0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpPageBoxes.SetIndex(Me.CodeTextBox0, CType(0, Short))
        Me.CodeTextBox0.Location = New System.Drawing.Point(-2222, 0)
        Me.CodeTextBox0.MaxLength = 0
        Me.CodeTextBox0.Multiline = True
        Me.CodeTextBox0.Name = "CodeTextBox0"
        Me.CodeTextBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeTextBox0.Size = New System.Drawing.Size(57, 57)
        Me.CodeTextBox0.TabIndex = 59
        Me.CodeTextBox0.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CodeTextBox0.Visible = False
        '
        'GoButton02
        '
        Me.GoButton02.BackColor = System.Drawing.SystemColors.Control
        Me.GoButton02.Cursor = System.Windows.Forms.Cursors.Default
        Me.GoButton02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListPageButtons.SetIndex(Me.GoButton02, CType(0, Short))
        Me.GoButton02.Location = New System.Drawing.Point(376, 504)
        Me.GoButton02.Name = "GoButton02"
        Me.GoButton02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GoButton02.Size = New System.Drawing.Size(33, 34)
        Me.GoButton02.TabIndex = 57
        Me.GoButton02.Text = "V"
        Me.GoButton02.UseVisualStyleBackColor = False
        Me.GoButton02.Visible = False
        '
        'GoButton12
        '
        Me.GoButton12.BackColor = System.Drawing.SystemColors.Control
        Me.GoButton12.Cursor = System.Windows.Forms.Cursors.Default
        Me.GoButton12.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListPageButtons.SetIndex(Me.GoButton12, CType(1, Short))
        Me.GoButton12.Location = New System.Drawing.Point(376, 24)
        Me.GoButton12.Name = "GoButton12"
        Me.GoButton12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GoButton12.Size = New System.Drawing.Size(33, 34)
        Me.GoButton12.TabIndex = 56
        Me.GoButton12.Text = "^"
        Me.GoButton12.UseVisualStyleBackColor = False
        Me.GoButton12.Visible = False
        '
        'column1
        '
        Me.column1.AcceptsReturn = True
        Me.column1.BackColor = System.Drawing.SystemColors.Window
        Me.column1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.column1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.column1.Location = New System.Drawing.Point(59, 24)
        Me.column1.MaxLength = 0
        Me.column1.Multiline = True
        Me.column1.Name = "column1"
        Me.column1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.column1.Size = New System.Drawing.Size(334, 514)
        Me.column1.TabIndex = 55
        Me.column1.Visible = False
        '
        'aiutoD
        '
        Me.aiutoD.AcceptsReturn = True
        Me.aiutoD.BackColor = System.Drawing.SystemColors.Window
        Me.aiutoD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aiutoD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aiutoD.Location = New System.Drawing.Point(312, 16)
        Me.aiutoD.MaxLength = 0
        Me.aiutoD.Name = "aiutoD"
        Me.aiutoD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aiutoD.Size = New System.Drawing.Size(81, 20)
        Me.aiutoD.TabIndex = 54
        Me.aiutoD.Visible = False
        '
        'InputTextBox
        '
        Me.InputTextBox.AcceptsReturn = True
        Me.InputTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.InputTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox.Location = New System.Drawing.Point(248, 0)
        Me.InputTextBox.MaxLength = 0
        Me.InputTextBox.Name = "InputTextBox"
        Me.InputTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox.Size = New System.Drawing.Size(81, 20)
        Me.InputTextBox.TabIndex = 53
        Me.InputTextBox.Visible = False
        '
        'basso
        '
        Me.basso.AcceptsReturn = True
        Me.basso.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.basso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.basso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.basso.Location = New System.Drawing.Point(-2222, 430)
        Me.basso.MaxLength = 0
        Me.basso.Multiline = True
        Me.basso.Name = "basso"
        Me.basso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.basso.Size = New System.Drawing.Size(214, 141)
        Me.basso.TabIndex = 51
        Me.basso.Tag = "  "
        '
        'BoardButton40
        '
        Me.BoardButton40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BoardButton40.CausesValidation = False
        Me.BoardButton40.Cursor = System.Windows.Forms.Cursors.Default
        Me.BoardButton40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoardButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ActionButtons.SetIndex(Me.BoardButton40, CType(40, Short))
        Me.BoardButton40.Location = New System.Drawing.Point(200, 488)
        Me.BoardButton40.Name = "BoardButton40"
        Me.BoardButton40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BoardButton40.Size = New System.Drawing.Size(101, 19)
        Me.BoardButton40.TabIndex = 49
        Me.BoardButton40.UseVisualStyleBackColor = False
        Me.BoardButton40.Visible = False
        '
        'BoardButton39
        '
        Me.BoardButton39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BoardButton39.CausesValidation = False
        Me.BoardButton39.Cursor = System.Windows.Forms.Cursors.Default
        Me.BoardButton39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoardButton39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ActionButtons.SetIndex(Me.BoardButton39, CType(39, Short))
        Me.BoardButton39.Location = New System.Drawing.Point(200, 467)
        Me.BoardButton39.Name = "BoardButton39"
        Me.BoardButton39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BoardButton39.Size = New System.Drawing.Size(174, 19)
        Me.BoardButton39.TabIndex = 48
        Me.BoardButton39.UseVisualStyleBackColor = False
        Me.BoardButton39.Visible = False
        '
        'BoardButton38
        '
        Me.BoardButton38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        InitializeButtons()
        InitializeQuadri()
        InitializeFiumi()
        InitializeForm()
    End Sub
#End Region
End Class
