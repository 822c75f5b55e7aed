<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ScreenForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents prova As System.Windows.Forms.Button
    Public WithEvents DirectionButton5 As System.Windows.Forms.Button
    Public WithEvents DirectionButton1 As System.Windows.Forms.Button
    Public WithEvents DirectionButton3 As System.Windows.Forms.Button
    Public WithEvents DirectionButton7 As System.Windows.Forms.Button
    Public WithEvents RideButton8 As System.Windows.Forms.Button
    Public WithEvents RideButton7 As System.Windows.Forms.Button
    Public WithEvents RideButton6 As System.Windows.Forms.Button
    Public WithEvents RideButton5 As System.Windows.Forms.Button
    Public WithEvents RideButton4 As System.Windows.Forms.Button
    Public WithEvents RideButton3 As System.Windows.Forms.Button
    Public WithEvents RideButton2 As System.Windows.Forms.Button
    Public WithEvents RideButton1 As System.Windows.Forms.Button
    Public WithEvents _Quit_3 As System.Windows.Forms.Label
    Public WithEvents _Quit_4 As System.Windows.Forms.Label
    Public WithEvents _Quit_2 As System.Windows.Forms.Label
    Public WithEvents _anim_0 As System.Windows.Forms.Label
    Public WithEvents _anim_1 As System.Windows.Forms.Label
    Public WithEvents _persona_12 As System.Windows.Forms.PictureBox
    Public WithEvents _Quit_0 As System.Windows.Forms.Label
    Public WithEvents _Quit_1 As System.Windows.Forms.Label
    Public WithEvents perGIRARE As System.Windows.Forms.Label
    Public WithEvents _comp_2 As System.Windows.Forms.PictureBox
    Public WithEvents parole As System.Windows.Forms.Label
    Public WithEvents _testa_199 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_198 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_197 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_196 As System.Windows.Forms.PictureBox
    Public WithEvents _vetro_98 As System.Windows.Forms.Label
    Public WithEvents _vetro_99 As System.Windows.Forms.Label
    Public WithEvents _comp_1 As System.Windows.Forms.PictureBox
    Public WithEvents _comp_0 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_23 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_22 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_21 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_20 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_19 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_18 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_17 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_16 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_15 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_14 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_13 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_12 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_11 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_10 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_9 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_8 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_7 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_6 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_5 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_4 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_3 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_2 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_0 As System.Windows.Forms.PictureBox
    Public WithEvents _testa_1 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_11 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_10 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_9 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_8 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_7 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_6 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_5 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_4 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_3 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_2 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_1 As System.Windows.Forms.PictureBox
    Public WithEvents _persona_0 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_33 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_0 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_32 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_31 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_30 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_29 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_28 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_27 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_26 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_25 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_24 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_23 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_22 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_21 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_20 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_19 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_18 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_17 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_16 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_15 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_14 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_13 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_12 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_11 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_10 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_9 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_8 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_7 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_6 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_5 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_4 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_3 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_2 As System.Windows.Forms.PictureBox
    Public WithEvents _schermo_1 As System.Windows.Forms.PictureBox
    Public WithEvents Quit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents AnimLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents CompPictures As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents persona As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents schermo As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents testa As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents RideButtons As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents DirectionButtons As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents vetro As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScreenForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.prova = New System.Windows.Forms.Button
        Me.DirectionButton5 = New System.Windows.Forms.Button
        Me.DirectionButton1 = New System.Windows.Forms.Button
        Me.DirectionButton3 = New System.Windows.Forms.Button
        Me.DirectionButton7 = New System.Windows.Forms.Button
        Me.RideButton8 = New System.Windows.Forms.Button
        Me.RideButton7 = New System.Windows.Forms.Button
        Me.RideButton6 = New System.Windows.Forms.Button
        Me.RideButton5 = New System.Windows.Forms.Button
        Me.RideButton4 = New System.Windows.Forms.Button
        Me.RideButton3 = New System.Windows.Forms.Button
        Me.RideButton2 = New System.Windows.Forms.Button
        Me.RideButton1 = New System.Windows.Forms.Button
        Me._Quit_3 = New System.Windows.Forms.Label
        Me._Quit_4 = New System.Windows.Forms.Label
        Me._Quit_2 = New System.Windows.Forms.Label
        Me._anim_0 = New System.Windows.Forms.Label
        Me._anim_1 = New System.Windows.Forms.Label
        Me._persona_12 = New System.Windows.Forms.PictureBox
        Me._Quit_0 = New System.Windows.Forms.Label
        Me._Quit_1 = New System.Windows.Forms.Label
        Me.perGIRARE = New System.Windows.Forms.Label
        Me._comp_2 = New System.Windows.Forms.PictureBox
        Me.parole = New System.Windows.Forms.Label
        Me._testa_199 = New System.Windows.Forms.PictureBox
        Me._testa_198 = New System.Windows.Forms.PictureBox
        Me._testa_197 = New System.Windows.Forms.PictureBox
        Me._testa_196 = New System.Windows.Forms.PictureBox
        Me._vetro_98 = New System.Windows.Forms.Label
        Me._vetro_99 = New System.Windows.Forms.Label
        Me._comp_1 = New System.Windows.Forms.PictureBox
        Me._comp_0 = New System.Windows.Forms.PictureBox
        Me._testa_23 = New System.Windows.Forms.PictureBox
        Me._testa_22 = New System.Windows.Forms.PictureBox
        Me._testa_21 = New System.Windows.Forms.PictureBox
        Me._testa_20 = New System.Windows.Forms.PictureBox
        Me._testa_19 = New System.Windows.Forms.PictureBox
        Me._testa_18 = New System.Windows.Forms.PictureBox
        Me._testa_17 = New System.Windows.Forms.PictureBox
        Me._testa_16 = New System.Windows.Forms.PictureBox
        Me._testa_15 = New System.Windows.Forms.PictureBox
        Me._testa_14 = New System.Windows.Forms.PictureBox
        Me._testa_13 = New System.Windows.Forms.PictureBox
        Me._testa_12 = New System.Windows.Forms.PictureBox
        Me._testa_11 = New System.Windows.Forms.PictureBox
        Me._testa_10 = New System.Windows.Forms.PictureBox
        Me._testa_9 = New System.Windows.Forms.PictureBox
        Me._testa_8 = New System.Windows.Forms.PictureBox
        Me._testa_7 = New System.Windows.Forms.PictureBox
        Me._testa_6 = New System.Windows.Forms.PictureBox
        Me._testa_5 = New System.Windows.Forms.PictureBox
        Me._testa_4 = New System.Windows.Forms.PictureBox
        Me._testa_3 = New System.Windows.Forms.PictureBox
        Me._testa_2 = New System.Windows.Forms.PictureBox
        Me._testa_0 = New System.Windows.Forms.PictureBox
        Me._testa_1 = New System.Windows.Forms.PictureBox
        Me._persona_11 = New System.Windows.Forms.PictureBox
        Me._persona_10 = New System.Windows.Forms.PictureBox
        Me._persona_9 = New System.Windows.Forms.PictureBox
        Me._persona_8 = New System.Windows.Forms.PictureBox
        Me._persona_7 = New System.Windows.Forms.PictureBox
        Me._persona_6 = New System.Windows.Forms.PictureBox
        Me._persona_5 = New System.Windows.Forms.PictureBox
        Me._persona_4 = New System.Windows.Forms.PictureBox
        Me._persona_3 = New System.Windows.Forms.PictureBox
        Me._persona_2 = New System.Windows.Forms.PictureBox
        Me._persona_1 = New System.Windows.Forms.PictureBox
        Me._persona_0 = New System.Windows.Forms.PictureBox
        Me._schermo_33 = New System.Windows.Forms.PictureBox
        Me._schermo_0 = New System.Windows.Forms.PictureBox
        Me._schermo_32 = New System.Windows.Forms.PictureBox
        Me._schermo_31 = New System.Windows.Forms.PictureBox
        Me._schermo_30 = New System.Windows.Forms.PictureBox
        Me._schermo_29 = New System.Windows.Forms.PictureBox
        Me._schermo_28 = New System.Windows.Forms.PictureBox
        Me._schermo_27 = New System.Windows.Forms.PictureBox
        Me._schermo_26 = New System.Windows.Forms.PictureBox
        Me._schermo_25 = New System.Windows.Forms.PictureBox
        Me._schermo_24 = New System.Windows.Forms.PictureBox
        Me._schermo_23 = New System.Windows.Forms.PictureBox
        Me._schermo_22 = New System.Windows.Forms.PictureBox
        Me._schermo_21 = New System.Windows.Forms.PictureBox
        Me._schermo_20 = New System.Windows.Forms.PictureBox
        Me._schermo_19 = New System.Windows.Forms.PictureBox
        Me._schermo_18 = New System.Windows.Forms.PictureBox
        Me._schermo_17 = New System.Windows.Forms.PictureBox
        Me._schermo_16 = New System.Windows.Forms.PictureBox
        Me._schermo_15 = New System.Windows.Forms.PictureBox
        Me._schermo_14 = New System.Windows.Forms.PictureBox
        Me._schermo_13 = New System.Windows.Forms.PictureBox
        Me._schermo_12 = New System.Windows.Forms.PictureBox
        Me._schermo_11 = New System.Windows.Forms.PictureBox
        Me._schermo_10 = New System.Windows.Forms.PictureBox
        Me._schermo_9 = New System.Windows.Forms.PictureBox
        Me._schermo_8 = New System.Windows.Forms.PictureBox
        Me._schermo_7 = New System.Windows.Forms.PictureBox
        Me._schermo_6 = New System.Windows.Forms.PictureBox
        Me._schermo_5 = New System.Windows.Forms.PictureBox
        Me._schermo_4 = New System.Windows.Forms.PictureBox
        Me._schermo_3 = New System.Windows.Forms.PictureBox
        Me._schermo_2 = New System.Windows.Forms.PictureBox
        Me._schermo_1 = New System.Windows.Forms.PictureBox
        Me.Quit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.AnimLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.CompPictures = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.persona = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.schermo = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.testa = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.RideButtons = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.DirectionButtons = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.vetro = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me._persona_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._comp_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._comp_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._comp_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._testa_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._persona_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._schermo_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnimLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.persona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schermo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.testa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RideButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DirectionButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vetro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'prova
        '
        Me.prova.BackColor = System.Drawing.SystemColors.Control
        Me.prova.Cursor = System.Windows.Forms.Cursors.Default
        Me.prova.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prova.Location = New System.Drawing.Point(504, 216)
        Me.prova.Name = "prova"
        Me.prova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prova.Size = New System.Drawing.Size(81, 33)
        Me.prova.TabIndex = 16
        Me.prova.Text = "prova2"
        Me.prova.UseVisualStyleBackColor = False
        Me.prova.Visible = False
        '
        'DirectionButton5
        '
        Me.DirectionButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DirectionButton5.Cursor = System.Windows.Forms.Cursors.Default
        Me.DirectionButton5.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectionButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DirectionButtons.SetIndex(Me.DirectionButton5, CType(5, Short))
        Me.DirectionButton5.Location = New System.Drawing.Point(360, 352)
        Me.DirectionButton5.Name = "DirectionButton5"
        Me.DirectionButton5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionButton5.Size = New System.Drawing.Size(89, 25)
        Me.DirectionButton5.TabIndex = 15
        Me.DirectionButton5.Text = "Down"
        Me.DirectionButton5.UseVisualStyleBackColor = False
        Me.DirectionButton5.Visible = False
        '
        'DirectionButton1
        '
        Me.DirectionButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DirectionButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DirectionButton1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectionButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DirectionButtons.SetIndex(Me.DirectionButton1, CType(1, Short))
        Me.DirectionButton1.Location = New System.Drawing.Point(360, 272)
        Me.DirectionButton1.Name = "DirectionButton1"
        Me.DirectionButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionButton1.Size = New System.Drawing.Size(89, 25)
        Me.DirectionButton1.TabIndex = 14
        Me.DirectionButton1.Text = "Up"
        Me.DirectionButton1.UseVisualStyleBackColor = False
        Me.DirectionButton1.Visible = False
        '
        'DirectionButton3
        '
        Me.DirectionButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DirectionButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.DirectionButton3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectionButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DirectionButtons.SetIndex(Me.DirectionButton3, CType(3, Short))
        Me.DirectionButton3.Location = New System.Drawing.Point(408, 304)
        Me.DirectionButton3.Name = "DirectionButton3"
        Me.DirectionButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionButton3.Size = New System.Drawing.Size(57, 41)
        Me.DirectionButton3.TabIndex = 13
        Me.DirectionButton3.Text = "-->"
        Me.DirectionButton3.UseVisualStyleBackColor = False
        Me.DirectionButton3.Visible = False
        '
        'DirectionButton7
        '
        Me.DirectionButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DirectionButton7.Cursor = System.Windows.Forms.Cursors.Default
        Me.DirectionButton7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectionButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DirectionButtons.SetIndex(Me.DirectionButton7, CType(7, Short))
        Me.DirectionButton7.Location = New System.Drawing.Point(344, 304)
        Me.DirectionButton7.Name = "DirectionButton7"
        Me.DirectionButton7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionButton7.Size = New System.Drawing.Size(57, 41)
        Me.DirectionButton7.TabIndex = 12
        Me.DirectionButton7.Text = "<--"
        Me.DirectionButton7.UseVisualStyleBackColor = False
        Me.DirectionButton7.Visible = False
        '
        'RideButton8
        '
        Me.RideButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton8.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton8, CType(8, Short))
        Me.RideButton8.Location = New System.Drawing.Point(560, 536)
        Me.RideButton8.Name = "RideButton8"
        Me.RideButton8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton8.Size = New System.Drawing.Size(89, 25)
        Me.RideButton8.TabIndex = 7
        Me.RideButton8.Text = "Whoa!"
        Me.RideButton8.UseVisualStyleBackColor = False
        Me.RideButton8.Visible = False
        '
        'RideButton7
        '
        Me.RideButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton7.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton7, CType(7, Short))
        Me.RideButton7.Location = New System.Drawing.Point(560, 456)
        Me.RideButton7.Name = "RideButton7"
        Me.RideButton7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton7.Size = New System.Drawing.Size(89, 25)
        Me.RideButton7.TabIndex = 6
        Me.RideButton7.Text = "Giddi-up"
        Me.RideButton7.UseVisualStyleBackColor = False
        Me.RideButton7.Visible = False
        '
        'RideButton6
        '
        Me.RideButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton6, CType(6, Short))
        Me.RideButton6.Location = New System.Drawing.Point(608, 488)
        Me.RideButton6.Name = "RideButton6"
        Me.RideButton6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton6.Size = New System.Drawing.Size(57, 41)
        Me.RideButton6.TabIndex = 5
        Me.RideButton6.Text = "-->"
        Me.RideButton6.UseVisualStyleBackColor = False
        Me.RideButton6.Visible = False
        '
        'RideButton5
        '
        Me.RideButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton5, CType(5, Short))
        Me.RideButton5.Location = New System.Drawing.Point(544, 488)
        Me.RideButton5.Name = "RideButton5"
        Me.RideButton5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton5.Size = New System.Drawing.Size(57, 41)
        Me.RideButton5.TabIndex = 4
        Me.RideButton5.Text = "<--"
        Me.RideButton5.UseVisualStyleBackColor = False
        Me.RideButton5.Visible = False
        '
        'RideButton4
        '
        Me.RideButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton4.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton4, CType(4, Short))
        Me.RideButton4.Location = New System.Drawing.Point(64, 536)
        Me.RideButton4.Name = "RideButton4"
        Me.RideButton4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton4.Size = New System.Drawing.Size(89, 25)
        Me.RideButton4.TabIndex = 3
        Me.RideButton4.Text = "Whoa!"
        Me.RideButton4.UseVisualStyleBackColor = False
        '
        'RideButton3
        '
        Me.RideButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton3.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton3, CType(3, Short))
        Me.RideButton3.Location = New System.Drawing.Point(64, 456)
        Me.RideButton3.Name = "RideButton3"
        Me.RideButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton3.Size = New System.Drawing.Size(89, 25)
        Me.RideButton3.TabIndex = 2
        Me.RideButton3.Text = "Giddi-up"
        Me.RideButton3.UseVisualStyleBackColor = False
        '
        'RideButton2
        '
        Me.RideButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton2, CType(2, Short))
        Me.RideButton2.Location = New System.Drawing.Point(112, 488)
        Me.RideButton2.Name = "RideButton2"
        Me.RideButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton2.Size = New System.Drawing.Size(57, 41)
        Me.RideButton2.TabIndex = 1
        Me.RideButton2.Text = "-->"
        Me.RideButton2.UseVisualStyleBackColor = False
        '
        'RideButton1
        '
        Me.RideButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RideButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RideButton1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RideButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RideButtons.SetIndex(Me.RideButton1, CType(1, Short))
        Me.RideButton1.Location = New System.Drawing.Point(48, 488)
        Me.RideButton1.Name = "RideButton1"
        Me.RideButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RideButton1.Size = New System.Drawing.Size(57, 41)
        Me.RideButton1.TabIndex = 0
        Me.RideButton1.Text = "<--"
        Me.RideButton1.UseVisualStyleBackColor = False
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
        Me._Quit_3.TabIndex = 20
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
        Me._Quit_4.TabIndex = 21
        '
        '_Quit_2
        '
        Me._Quit_2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._Quit_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.SetIndex(Me._Quit_2, CType(2, Short))
        Me._Quit_2.Location = New System.Drawing.Point(-2222, 0)
        Me._Quit_2.Name = "_Quit_2"
        Me._Quit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_2.Size = New System.Drawing.Size(27, 17)
        Me._Quit_2.TabIndex = 19
        '
        '_anim_0
        '
        Me._anim_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._anim_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._anim_0.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._anim_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AnimLabels.SetIndex(Me._anim_0, CType(0, Short))
        Me._anim_0.Location = New System.Drawing.Point(300, 7)
        Me._anim_0.Name = "_anim_0"
        Me._anim_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._anim_0.Size = New System.Drawing.Size(5, 5)
        Me._anim_0.TabIndex = 8
        '
        '_anim_1
        '
        Me._anim_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._anim_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._anim_1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._anim_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AnimLabels.SetIndex(Me._anim_1, CType(1, Short))
        Me._anim_1.Location = New System.Drawing.Point(300, 200)
        Me._anim_1.Name = "_anim_1"
        Me._anim_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._anim_1.Size = New System.Drawing.Size(5, 5)
        Me._anim_1.TabIndex = 18
        '
        '_persona_12
        '
        Me._persona_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_12, CType(12, Short))
        Me._persona_12.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_12.Name = "_persona_12"
        Me._persona_12.Size = New System.Drawing.Size(81, 33)
        Me._persona_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_12.TabIndex = 22
        Me._persona_12.TabStop = False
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
        Me._Quit_0.TabIndex = 8
        Me._Quit_0.Text = " Quit"
        '
        '_Quit_1
        '
        Me._Quit_1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._Quit_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Quit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Quit_1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Quit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.SetIndex(Me._Quit_1, CType(1, Short))
        Me._Quit_1.Location = New System.Drawing.Point(712, 4)
        Me._Quit_1.Name = "_Quit_1"
        Me._Quit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Quit_1.Size = New System.Drawing.Size(27, 17)
        Me._Quit_1.TabIndex = 18
        Me._Quit_1.Text = "Help"
        '
        'perGIRARE
        '
        Me.perGIRARE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.perGIRARE.Cursor = System.Windows.Forms.Cursors.Default
        Me.perGIRARE.Font = New System.Drawing.Font("Rockwell", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.perGIRARE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.perGIRARE.Location = New System.Drawing.Point(867, 496)
        Me.perGIRARE.Name = "perGIRARE"
        Me.perGIRARE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.perGIRARE.Size = New System.Drawing.Size(500, 75)
        Me.perGIRARE.TabIndex = 17
        Me.perGIRARE.Text = "<Click the mouse here"
        '
        '_comp_2
        '
        Me._comp_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompPictures.SetIndex(Me._comp_2, CType(2, Short))
        Me._comp_2.Location = New System.Drawing.Point(416, 256)
        Me._comp_2.Name = "_comp_2"
        Me._comp_2.Size = New System.Drawing.Size(1, 1)
        Me._comp_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._comp_2.TabIndex = 23
        Me._comp_2.TabStop = False
        Me._comp_2.Visible = False
        '
        'parole
        '
        Me.parole.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.parole.Cursor = System.Windows.Forms.Cursors.Default
        Me.parole.Font = New System.Drawing.Font("Papyrus", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.parole.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.parole.Location = New System.Drawing.Point(-666, 0)
        Me.parole.Name = "parole"
        Me.parole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.parole.Size = New System.Drawing.Size(233, 145)
        Me.parole.TabIndex = 11
        '
        '_testa_199
        '
        Me._testa_199.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_199, CType(199, Short))
        Me._testa_199.Location = New System.Drawing.Point(0, 0)
        Me._testa_199.Name = "_testa_199"
        Me._testa_199.Size = New System.Drawing.Size(81, 33)
        Me._testa_199.TabIndex = 24
        Me._testa_199.TabStop = False
        '
        '_testa_198
        '
        Me._testa_198.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_198, CType(198, Short))
        Me._testa_198.Location = New System.Drawing.Point(0, 0)
        Me._testa_198.Name = "_testa_198"
        Me._testa_198.Size = New System.Drawing.Size(81, 33)
        Me._testa_198.TabIndex = 25
        Me._testa_198.TabStop = False
        '
        '_testa_197
        '
        Me._testa_197.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_197, CType(197, Short))
        Me._testa_197.Location = New System.Drawing.Point(0, 0)
        Me._testa_197.Name = "_testa_197"
        Me._testa_197.Size = New System.Drawing.Size(81, 33)
        Me._testa_197.TabIndex = 26
        Me._testa_197.TabStop = False
        '
        '_testa_196
        '
        Me._testa_196.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_196, CType(196, Short))
        Me._testa_196.Location = New System.Drawing.Point(0, 0)
        Me._testa_196.Name = "_testa_196"
        Me._testa_196.Size = New System.Drawing.Size(81, 33)
        Me._testa_196.TabIndex = 27
        Me._testa_196.TabStop = False
        '
        '_vetro_98
        '
        Me._vetro_98.BackColor = System.Drawing.Color.Transparent
        Me._vetro_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._vetro_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.vetro.SetIndex(Me._vetro_98, CType(98, Short))
        Me._vetro_98.Location = New System.Drawing.Point(0, 0)
        Me._vetro_98.Name = "_vetro_98"
        Me._vetro_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vetro_98.Size = New System.Drawing.Size(98, 47)
        Me._vetro_98.TabIndex = 10
        Me._vetro_98.Text = "                                                                                         .             '"
        '
        '_vetro_99
        '
        Me._vetro_99.BackColor = System.Drawing.Color.Transparent
        Me._vetro_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._vetro_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.vetro.SetIndex(Me._vetro_99, CType(99, Short))
        Me._vetro_99.Location = New System.Drawing.Point(-8, 0)
        Me._vetro_99.Name = "_vetro_99"
        Me._vetro_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vetro_99.Size = New System.Drawing.Size(122, 47)
        Me._vetro_99.TabIndex = 9
        Me._vetro_99.Text = "                                                                        `                                                 ."
        '
        '_comp_1
        '
        Me._comp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._comp_1.Image = CType(resources.GetObject("_comp_1.Image"), System.Drawing.Image)
        Me.CompPictures.SetIndex(Me._comp_1, CType(1, Short))
        Me._comp_1.Location = New System.Drawing.Point(376, 144)
        Me._comp_1.Name = "_comp_1"
        Me._comp_1.Size = New System.Drawing.Size(151, 2)
        Me._comp_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._comp_1.TabIndex = 28
        Me._comp_1.TabStop = False
        Me._comp_1.Visible = False
        '
        '_comp_0
        '
        Me._comp_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._comp_0.Image = CType(resources.GetObject("_comp_0.Image"), System.Drawing.Image)
        Me.CompPictures.SetIndex(Me._comp_0, CType(0, Short))
        Me._comp_0.Location = New System.Drawing.Point(288, 176)
        Me._comp_0.Name = "_comp_0"
        Me._comp_0.Size = New System.Drawing.Size(77, 112)
        Me._comp_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._comp_0.TabIndex = 29
        Me._comp_0.TabStop = False
        Me._comp_0.Visible = False
        '
        '_testa_23
        '
        Me._testa_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_23, CType(23, Short))
        Me._testa_23.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_23.Name = "_testa_23"
        Me._testa_23.Size = New System.Drawing.Size(81, 33)
        Me._testa_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_23.TabIndex = 30
        Me._testa_23.TabStop = False
        '
        '_testa_22
        '
        Me._testa_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_22, CType(22, Short))
        Me._testa_22.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_22.Name = "_testa_22"
        Me._testa_22.Size = New System.Drawing.Size(81, 33)
        Me._testa_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_22.TabIndex = 31
        Me._testa_22.TabStop = False
        '
        '_testa_21
        '
        Me._testa_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_21, CType(21, Short))
        Me._testa_21.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_21.Name = "_testa_21"
        Me._testa_21.Size = New System.Drawing.Size(81, 33)
        Me._testa_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_21.TabIndex = 32
        Me._testa_21.TabStop = False
        '
        '_testa_20
        '
        Me._testa_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_20, CType(20, Short))
        Me._testa_20.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_20.Name = "_testa_20"
        Me._testa_20.Size = New System.Drawing.Size(81, 33)
        Me._testa_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_20.TabIndex = 33
        Me._testa_20.TabStop = False
        '
        '_testa_19
        '
        Me._testa_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_19, CType(19, Short))
        Me._testa_19.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_19.Name = "_testa_19"
        Me._testa_19.Size = New System.Drawing.Size(81, 33)
        Me._testa_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_19.TabIndex = 34
        Me._testa_19.TabStop = False
        '
        '_testa_18
        '
        Me._testa_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_18, CType(18, Short))
        Me._testa_18.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_18.Name = "_testa_18"
        Me._testa_18.Size = New System.Drawing.Size(81, 33)
        Me._testa_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_18.TabIndex = 35
        Me._testa_18.TabStop = False
        '
        '_testa_17
        '
        Me._testa_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_17, CType(17, Short))
        Me._testa_17.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_17.Name = "_testa_17"
        Me._testa_17.Size = New System.Drawing.Size(81, 33)
        Me._testa_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_17.TabIndex = 36
        Me._testa_17.TabStop = False
        '
        '_testa_16
        '
        Me._testa_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_16, CType(16, Short))
        Me._testa_16.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_16.Name = "_testa_16"
        Me._testa_16.Size = New System.Drawing.Size(81, 33)
        Me._testa_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_16.TabIndex = 37
        Me._testa_16.TabStop = False
        '
        '_testa_15
        '
        Me._testa_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_15, CType(15, Short))
        Me._testa_15.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_15.Name = "_testa_15"
        Me._testa_15.Size = New System.Drawing.Size(81, 33)
        Me._testa_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_15.TabIndex = 38
        Me._testa_15.TabStop = False
        '
        '_testa_14
        '
        Me._testa_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_14, CType(14, Short))
        Me._testa_14.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_14.Name = "_testa_14"
        Me._testa_14.Size = New System.Drawing.Size(81, 33)
        Me._testa_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_14.TabIndex = 39
        Me._testa_14.TabStop = False
        '
        '_testa_13
        '
        Me._testa_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_13, CType(13, Short))
        Me._testa_13.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_13.Name = "_testa_13"
        Me._testa_13.Size = New System.Drawing.Size(81, 33)
        Me._testa_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_13.TabIndex = 40
        Me._testa_13.TabStop = False
        '
        '_testa_12
        '
        Me._testa_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_12, CType(12, Short))
        Me._testa_12.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_12.Name = "_testa_12"
        Me._testa_12.Size = New System.Drawing.Size(81, 33)
        Me._testa_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_12.TabIndex = 41
        Me._testa_12.TabStop = False
        '
        '_testa_11
        '
        Me._testa_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_11, CType(11, Short))
        Me._testa_11.Location = New System.Drawing.Point(-2222, 248)
        Me._testa_11.Name = "_testa_11"
        Me._testa_11.Size = New System.Drawing.Size(81, 33)
        Me._testa_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_11.TabIndex = 42
        Me._testa_11.TabStop = False
        '
        '_testa_10
        '
        Me._testa_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_10, CType(10, Short))
        Me._testa_10.Location = New System.Drawing.Point(-2222, 0)
        Me._testa_10.Name = "_testa_10"
        Me._testa_10.Size = New System.Drawing.Size(81, 33)
        Me._testa_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_10.TabIndex = 43
        Me._testa_10.TabStop = False
        '
        '_testa_9
        '
        Me._testa_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_9, CType(9, Short))
        Me._testa_9.Location = New System.Drawing.Point(0, 0)
        Me._testa_9.Name = "_testa_9"
        Me._testa_9.Size = New System.Drawing.Size(81, 33)
        Me._testa_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_9.TabIndex = 44
        Me._testa_9.TabStop = False
        '
        '_testa_8
        '
        Me._testa_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_8, CType(8, Short))
        Me._testa_8.Location = New System.Drawing.Point(0, 0)
        Me._testa_8.Name = "_testa_8"
        Me._testa_8.Size = New System.Drawing.Size(81, 33)
        Me._testa_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_8.TabIndex = 45
        Me._testa_8.TabStop = False
        '
        '_testa_7
        '
        Me._testa_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_7, CType(7, Short))
        Me._testa_7.Location = New System.Drawing.Point(0, 0)
        Me._testa_7.Name = "_testa_7"
        Me._testa_7.Size = New System.Drawing.Size(81, 33)
        Me._testa_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_7.TabIndex = 46
        Me._testa_7.TabStop = False
        '
        '_testa_6
        '
        Me._testa_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_6, CType(6, Short))
        Me._testa_6.Location = New System.Drawing.Point(0, 0)
        Me._testa_6.Name = "_testa_6"
        Me._testa_6.Size = New System.Drawing.Size(81, 33)
        Me._testa_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_6.TabIndex = 47
        Me._testa_6.TabStop = False
        '
        '_testa_5
        '
        Me._testa_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_5, CType(5, Short))
        Me._testa_5.Location = New System.Drawing.Point(0, 0)
        Me._testa_5.Name = "_testa_5"
        Me._testa_5.Size = New System.Drawing.Size(81, 33)
        Me._testa_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_5.TabIndex = 48
        Me._testa_5.TabStop = False
        '
        '_testa_4
        '
        Me._testa_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_4, CType(4, Short))
        Me._testa_4.Location = New System.Drawing.Point(0, 0)
        Me._testa_4.Name = "_testa_4"
        Me._testa_4.Size = New System.Drawing.Size(81, 33)
        Me._testa_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_4.TabIndex = 49
        Me._testa_4.TabStop = False
        '
        '_testa_3
        '
        Me._testa_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_3, CType(3, Short))
        Me._testa_3.Location = New System.Drawing.Point(0, 0)
        Me._testa_3.Name = "_testa_3"
        Me._testa_3.Size = New System.Drawing.Size(81, 33)
        Me._testa_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_3.TabIndex = 50
        Me._testa_3.TabStop = False
        '
        '_testa_2
        '
        Me._testa_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_2, CType(2, Short))
        Me._testa_2.Location = New System.Drawing.Point(0, 0)
        Me._testa_2.Name = "_testa_2"
        Me._testa_2.Size = New System.Drawing.Size(81, 33)
        Me._testa_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_2.TabIndex = 51
        Me._testa_2.TabStop = False
        '
        '_testa_0
        '
        Me._testa_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_0, CType(0, Short))
        Me._testa_0.Location = New System.Drawing.Point(0, 0)
        Me._testa_0.Name = "_testa_0"
        Me._testa_0.Size = New System.Drawing.Size(81, 33)
        Me._testa_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_0.TabIndex = 52
        Me._testa_0.TabStop = False
        '
        '_testa_1
        '
        Me._testa_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.testa.SetIndex(Me._testa_1, CType(1, Short))
        Me._testa_1.Location = New System.Drawing.Point(0, 0)
        Me._testa_1.Name = "_testa_1"
        Me._testa_1.Size = New System.Drawing.Size(81, 33)
        Me._testa_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._testa_1.TabIndex = 53
        Me._testa_1.TabStop = False
        '
        '_persona_11
        '
        Me._persona_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_11, CType(11, Short))
        Me._persona_11.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_11.Name = "_persona_11"
        Me._persona_11.Size = New System.Drawing.Size(81, 33)
        Me._persona_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_11.TabIndex = 54
        Me._persona_11.TabStop = False
        '
        '_persona_10
        '
        Me._persona_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_10, CType(10, Short))
        Me._persona_10.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_10.Name = "_persona_10"
        Me._persona_10.Size = New System.Drawing.Size(81, 33)
        Me._persona_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_10.TabIndex = 55
        Me._persona_10.TabStop = False
        '
        '_persona_9
        '
        Me._persona_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_9, CType(9, Short))
        Me._persona_9.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_9.Name = "_persona_9"
        Me._persona_9.Size = New System.Drawing.Size(81, 33)
        Me._persona_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_9.TabIndex = 56
        Me._persona_9.TabStop = False
        '
        '_persona_8
        '
        Me._persona_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_8, CType(8, Short))
        Me._persona_8.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_8.Name = "_persona_8"
        Me._persona_8.Size = New System.Drawing.Size(81, 33)
        Me._persona_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_8.TabIndex = 57
        Me._persona_8.TabStop = False
        '
        '_persona_7
        '
        Me._persona_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_7, CType(7, Short))
        Me._persona_7.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_7.Name = "_persona_7"
        Me._persona_7.Size = New System.Drawing.Size(81, 33)
        Me._persona_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_7.TabIndex = 58
        Me._persona_7.TabStop = False
        '
        '_persona_6
        '
        Me._persona_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_6, CType(6, Short))
        Me._persona_6.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_6.Name = "_persona_6"
        Me._persona_6.Size = New System.Drawing.Size(81, 33)
        Me._persona_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_6.TabIndex = 59
        Me._persona_6.TabStop = False
        '
        '_persona_5
        '
        Me._persona_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_5, CType(5, Short))
        Me._persona_5.Location = New System.Drawing.Point(-2222, 200)
        Me._persona_5.Name = "_persona_5"
        Me._persona_5.Size = New System.Drawing.Size(81, 33)
        Me._persona_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_5.TabIndex = 60
        Me._persona_5.TabStop = False
        '
        '_persona_4
        '
        Me._persona_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_4, CType(4, Short))
        Me._persona_4.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_4.Name = "_persona_4"
        Me._persona_4.Size = New System.Drawing.Size(81, 33)
        Me._persona_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_4.TabIndex = 61
        Me._persona_4.TabStop = False
        '
        '_persona_3
        '
        Me._persona_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_3, CType(3, Short))
        Me._persona_3.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_3.Name = "_persona_3"
        Me._persona_3.Size = New System.Drawing.Size(81, 33)
        Me._persona_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_3.TabIndex = 62
        Me._persona_3.TabStop = False
        '
        '_persona_2
        '
        Me._persona_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_2, CType(2, Short))
        Me._persona_2.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_2.Name = "_persona_2"
        Me._persona_2.Size = New System.Drawing.Size(81, 33)
        Me._persona_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_2.TabIndex = 63
        Me._persona_2.TabStop = False
        '
        '_persona_1
        '
        Me._persona_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_1, CType(1, Short))
        Me._persona_1.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_1.Name = "_persona_1"
        Me._persona_1.Size = New System.Drawing.Size(81, 33)
        Me._persona_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_1.TabIndex = 64
        Me._persona_1.TabStop = False
        '
        '_persona_0
        '
        Me._persona_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.persona.SetIndex(Me._persona_0, CType(0, Short))
        Me._persona_0.Location = New System.Drawing.Point(-2222, 0)
        Me._persona_0.Name = "_persona_0"
        Me._persona_0.Size = New System.Drawing.Size(81, 33)
        Me._persona_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._persona_0.TabIndex = 65
        Me._persona_0.TabStop = False
        '
        '_schermo_33
        '
        Me._schermo_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_33, CType(33, Short))
        Me._schermo_33.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_33.Name = "_schermo_33"
        Me._schermo_33.Size = New System.Drawing.Size(1, 1)
        Me._schermo_33.TabIndex = 66
        Me._schermo_33.TabStop = False
        '
        '_schermo_0
        '
        Me._schermo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_0, CType(0, Short))
        Me._schermo_0.Location = New System.Drawing.Point(0, 0)
        Me._schermo_0.Name = "_schermo_0"
        Me._schermo_0.Size = New System.Drawing.Size(1, 1)
        Me._schermo_0.TabIndex = 67
        Me._schermo_0.TabStop = False
        '
        '_schermo_32
        '
        Me._schermo_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_32, CType(32, Short))
        Me._schermo_32.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_32.Name = "_schermo_32"
        Me._schermo_32.Size = New System.Drawing.Size(1, 1)
        Me._schermo_32.TabIndex = 68
        Me._schermo_32.TabStop = False
        '
        '_schermo_31
        '
        Me._schermo_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_31, CType(31, Short))
        Me._schermo_31.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_31.Name = "_schermo_31"
        Me._schermo_31.Size = New System.Drawing.Size(1, 1)
        Me._schermo_31.TabIndex = 69
        Me._schermo_31.TabStop = False
        '
        '_schermo_30
        '
        Me._schermo_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_30, CType(30, Short))
        Me._schermo_30.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_30.Name = "_schermo_30"
        Me._schermo_30.Size = New System.Drawing.Size(1, 1)
        Me._schermo_30.TabIndex = 70
        Me._schermo_30.TabStop = False
        '
        '_schermo_29
        '
        Me._schermo_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_29, CType(29, Short))
        Me._schermo_29.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_29.Name = "_schermo_29"
        Me._schermo_29.Size = New System.Drawing.Size(1, 1)
        Me._schermo_29.TabIndex = 71
        Me._schermo_29.TabStop = False
        '
        '_schermo_28
        '
        Me._schermo_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_28, CType(28, Short))
        Me._schermo_28.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_28.Name = "_schermo_28"
        Me._schermo_28.Size = New System.Drawing.Size(1, 1)
        Me._schermo_28.TabIndex = 72
        Me._schermo_28.TabStop = False
        '
        '_schermo_27
        '
        Me._schermo_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_27, CType(27, Short))
        Me._schermo_27.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_27.Name = "_schermo_27"
        Me._schermo_27.Size = New System.Drawing.Size(1, 1)
        Me._schermo_27.TabIndex = 73
        Me._schermo_27.TabStop = False
        '
        '_schermo_26
        '
        Me._schermo_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_26, CType(26, Short))
        Me._schermo_26.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_26.Name = "_schermo_26"
        Me._schermo_26.Size = New System.Drawing.Size(1, 1)
        Me._schermo_26.TabIndex = 74
        Me._schermo_26.TabStop = False
        '
        '_schermo_25
        '
        Me._schermo_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_25, CType(25, Short))
        Me._schermo_25.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_25.Name = "_schermo_25"
        Me._schermo_25.Size = New System.Drawing.Size(1, 1)
        Me._schermo_25.TabIndex = 75
        Me._schermo_25.TabStop = False
        '
        '_schermo_24
        '
        Me._schermo_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_24, CType(24, Short))
        Me._schermo_24.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_24.Name = "_schermo_24"
        Me._schermo_24.Size = New System.Drawing.Size(1, 1)
        Me._schermo_24.TabIndex = 76
        Me._schermo_24.TabStop = False
        '
        '_schermo_23
        '
        Me._schermo_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_23, CType(23, Short))
        Me._schermo_23.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_23.Name = "_schermo_23"
        Me._schermo_23.Size = New System.Drawing.Size(1, 1)
        Me._schermo_23.TabIndex = 77
        Me._schermo_23.TabStop = False
        '
        '_schermo_22
        '
        Me._schermo_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_22, CType(22, Short))
        Me._schermo_22.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_22.Name = "_schermo_22"
        Me._schermo_22.Size = New System.Drawing.Size(1, 1)
        Me._schermo_22.TabIndex = 78
        Me._schermo_22.TabStop = False
        '
        '_schermo_21
        '
        Me._schermo_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_21, CType(21, Short))
        Me._schermo_21.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_21.Name = "_schermo_21"
        Me._schermo_21.Size = New System.Drawing.Size(1, 1)
        Me._schermo_21.TabIndex = 79
        Me._schermo_21.TabStop = False
        '
        '_schermo_20
        '
        Me._schermo_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_20, CType(20, Short))
        Me._schermo_20.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_20.Name = "_schermo_20"
        Me._schermo_20.Size = New System.Drawing.Size(1, 1)
        Me._schermo_20.TabIndex = 80
        Me._schermo_20.TabStop = False
        '
        '_schermo_19
        '
        Me._schermo_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_19, CType(19, Short))
        Me._schermo_19.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_19.Name = "_schermo_19"
        Me._schermo_19.Size = New System.Drawing.Size(1, 1)
        Me._schermo_19.TabIndex = 81
        Me._schermo_19.TabStop = False
        '
        '_schermo_18
        '
        Me._schermo_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_18, CType(18, Short))
        Me._schermo_18.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_18.Name = "_schermo_18"
        Me._schermo_18.Size = New System.Drawing.Size(1, 1)
        Me._schermo_18.TabIndex = 82
        Me._schermo_18.TabStop = False
        '
        '_schermo_17
        '
        Me._schermo_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_17, CType(17, Short))
        Me._schermo_17.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_17.Name = "_schermo_17"
        Me._schermo_17.Size = New System.Drawing.Size(1, 1)
        Me._schermo_17.TabIndex = 83
        Me._schermo_17.TabStop = False
        '
        '_schermo_16
        '
        Me._schermo_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_16, CType(16, Short))
        Me._schermo_16.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_16.Name = "_schermo_16"
        Me._schermo_16.Size = New System.Drawing.Size(1, 1)
        Me._schermo_16.TabIndex = 84
        Me._schermo_16.TabStop = False
        '
        '_schermo_15
        '
        Me._schermo_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_15, CType(15, Short))
        Me._schermo_15.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_15.Name = "_schermo_15"
        Me._schermo_15.Size = New System.Drawing.Size(1, 1)
        Me._schermo_15.TabIndex = 85
        Me._schermo_15.TabStop = False
        '
        '_schermo_14
        '
        Me._schermo_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_14, CType(14, Short))
        Me._schermo_14.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_14.Name = "_schermo_14"
        Me._schermo_14.Size = New System.Drawing.Size(1, 1)
        Me._schermo_14.TabIndex = 86
        Me._schermo_14.TabStop = False
        '
        '_schermo_13
        '
        Me._schermo_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_13, CType(13, Short))
        Me._schermo_13.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_13.Name = "_schermo_13"
        Me._schermo_13.Size = New System.Drawing.Size(1, 1)
        Me._schermo_13.TabIndex = 87
        Me._schermo_13.TabStop = False
        '
        '_schermo_12
        '
        Me._schermo_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_12, CType(12, Short))
        Me._schermo_12.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_12.Name = "_schermo_12"
        Me._schermo_12.Size = New System.Drawing.Size(1, 1)
        Me._schermo_12.TabIndex = 88
        Me._schermo_12.TabStop = False
        '
        '_schermo_11
        '
        Me._schermo_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_11, CType(11, Short))
        Me._schermo_11.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_11.Name = "_schermo_11"
        Me._schermo_11.Size = New System.Drawing.Size(1, 1)
        Me._schermo_11.TabIndex = 89
        Me._schermo_11.TabStop = False
        '
        '_schermo_10
        '
        Me._schermo_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_10, CType(10, Short))
        Me._schermo_10.Location = New System.Drawing.Point(-32786, 88)
        Me._schermo_10.Name = "_schermo_10"
        Me._schermo_10.Size = New System.Drawing.Size(1, 1)
        Me._schermo_10.TabIndex = 90
        Me._schermo_10.TabStop = False
        '
        '_schermo_9
        '
        Me._schermo_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_9, CType(9, Short))
        Me._schermo_9.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_9.Name = "_schermo_9"
        Me._schermo_9.Size = New System.Drawing.Size(1, 1)
        Me._schermo_9.TabIndex = 91
        Me._schermo_9.TabStop = False
        '
        '_schermo_8
        '
        Me._schermo_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_8, CType(8, Short))
        Me._schermo_8.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_8.Name = "_schermo_8"
        Me._schermo_8.Size = New System.Drawing.Size(1, 1)
        Me._schermo_8.TabIndex = 92
        Me._schermo_8.TabStop = False
        '
        '_schermo_7
        '
        Me._schermo_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_7, CType(7, Short))
        Me._schermo_7.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_7.Name = "_schermo_7"
        Me._schermo_7.Size = New System.Drawing.Size(159, 115)
        Me._schermo_7.TabIndex = 93
        Me._schermo_7.TabStop = False
        '
        '_schermo_6
        '
        Me._schermo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_6, CType(6, Short))
        Me._schermo_6.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_6.Name = "_schermo_6"
        Me._schermo_6.Size = New System.Drawing.Size(32, 32)
        Me._schermo_6.TabIndex = 94
        Me._schermo_6.TabStop = False
        '
        '_schermo_5
        '
        Me._schermo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_5, CType(5, Short))
        Me._schermo_5.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_5.Name = "_schermo_5"
        Me._schermo_5.Size = New System.Drawing.Size(32, 32)
        Me._schermo_5.TabIndex = 95
        Me._schermo_5.TabStop = False
        '
        '_schermo_4
        '
        Me._schermo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_4, CType(4, Short))
        Me._schermo_4.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_4.Name = "_schermo_4"
        Me._schermo_4.Size = New System.Drawing.Size(32, 32)
        Me._schermo_4.TabIndex = 96
        Me._schermo_4.TabStop = False
        '
        '_schermo_3
        '
        Me._schermo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_3, CType(3, Short))
        Me._schermo_3.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_3.Name = "_schermo_3"
        Me._schermo_3.Size = New System.Drawing.Size(32, 32)
        Me._schermo_3.TabIndex = 97
        Me._schermo_3.TabStop = False
        '
        '_schermo_2
        '
        Me._schermo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_2, CType(2, Short))
        Me._schermo_2.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_2.Name = "_schermo_2"
        Me._schermo_2.Size = New System.Drawing.Size(32, 32)
        Me._schermo_2.TabIndex = 98
        Me._schermo_2.TabStop = False
        '
        '_schermo_1
        '
        Me._schermo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.schermo.SetIndex(Me._schermo_1, CType(1, Short))
        Me._schermo_1.Location = New System.Drawing.Point(-32786, 0)
        Me._schermo_1.Name = "_schermo_1"
        Me._schermo_1.Size = New System.Drawing.Size(32, 32)
        Me._schermo_1.TabIndex = 99
        Me._schermo_1.TabStop = False
        '
        'MainScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(803, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.prova)
        Me.Controls.Add(Me.DirectionButton5)
        Me.Controls.Add(Me.DirectionButton1)
        Me.Controls.Add(Me.DirectionButton3)
        Me.Controls.Add(Me.DirectionButton7)
        Me.Controls.Add(Me.RideButton8)
        Me.Controls.Add(Me.RideButton7)
        Me.Controls.Add(Me.RideButton6)
        Me.Controls.Add(Me.RideButton5)
        Me.Controls.Add(Me.RideButton4)
        Me.Controls.Add(Me.RideButton3)
        Me.Controls.Add(Me.RideButton2)
        Me.Controls.Add(Me.RideButton1)
        Me.Controls.Add(Me._Quit_3)
        Me.Controls.Add(Me._Quit_4)
        Me.Controls.Add(Me._Quit_2)
        Me.Controls.Add(Me._anim_0)
        Me.Controls.Add(Me._anim_1)
        Me.Controls.Add(Me._persona_12)
        Me.Controls.Add(Me._Quit_0)
        Me.Controls.Add(Me._Quit_1)
        Me.Controls.Add(Me.perGIRARE)
        Me.Controls.Add(Me._comp_2)
        Me.Controls.Add(Me.parole)
        Me.Controls.Add(Me._testa_199)
        Me.Controls.Add(Me._testa_198)
        Me.Controls.Add(Me._testa_197)
        Me.Controls.Add(Me._testa_196)
        Me.Controls.Add(Me._vetro_98)
        Me.Controls.Add(Me._vetro_99)
        Me.Controls.Add(Me._comp_1)
        Me.Controls.Add(Me._comp_0)
        Me.Controls.Add(Me._testa_23)
        Me.Controls.Add(Me._testa_22)
        Me.Controls.Add(Me._testa_21)
        Me.Controls.Add(Me._testa_20)
        Me.Controls.Add(Me._testa_19)
        Me.Controls.Add(Me._testa_18)
        Me.Controls.Add(Me._testa_17)
        Me.Controls.Add(Me._testa_16)
        Me.Controls.Add(Me._testa_15)
        Me.Controls.Add(Me._testa_14)
        Me.Controls.Add(Me._testa_13)
        Me.Controls.Add(Me._testa_12)
        Me.Controls.Add(Me._testa_11)
        Me.Controls.Add(Me._testa_10)
        Me.Controls.Add(Me._testa_9)
        Me.Controls.Add(Me._testa_8)
        Me.Controls.Add(Me._testa_7)
        Me.Controls.Add(Me._testa_6)
        Me.Controls.Add(Me._testa_5)
        Me.Controls.Add(Me._testa_4)
        Me.Controls.Add(Me._testa_3)
        Me.Controls.Add(Me._testa_2)
        Me.Controls.Add(Me._testa_0)
        Me.Controls.Add(Me._testa_1)
        Me.Controls.Add(Me._persona_11)
        Me.Controls.Add(Me._persona_10)
        Me.Controls.Add(Me._persona_9)
        Me.Controls.Add(Me._persona_8)
        Me.Controls.Add(Me._persona_7)
        Me.Controls.Add(Me._persona_6)
        Me.Controls.Add(Me._persona_5)
        Me.Controls.Add(Me._persona_4)
        Me.Controls.Add(Me._persona_3)
        Me.Controls.Add(Me._persona_2)
        Me.Controls.Add(Me._persona_1)
        Me.Controls.Add(Me._persona_0)
        Me.Controls.Add(Me._schermo_33)
        Me.Controls.Add(Me._schermo_0)
        Me.Controls.Add(Me._schermo_32)
        Me.Controls.Add(Me._schermo_31)
        Me.Controls.Add(Me._schermo_30)
        Me.Controls.Add(Me._schermo_29)
        Me.Controls.Add(Me._schermo_28)
        Me.Controls.Add(Me._schermo_27)
        Me.Controls.Add(Me._schermo_26)
        Me.Controls.Add(Me._schermo_25)
        Me.Controls.Add(Me._schermo_24)
        Me.Controls.Add(Me._schermo_23)
        Me.Controls.Add(Me._schermo_22)
        Me.Controls.Add(Me._schermo_21)
        Me.Controls.Add(Me._schermo_20)
        Me.Controls.Add(Me._schermo_19)
        Me.Controls.Add(Me._schermo_18)
        Me.Controls.Add(Me._schermo_17)
        Me.Controls.Add(Me._schermo_16)
        Me.Controls.Add(Me._schermo_15)
        Me.Controls.Add(Me._schermo_14)
        Me.Controls.Add(Me._schermo_13)
        Me.Controls.Add(Me._schermo_12)
        Me.Controls.Add(Me._schermo_11)
        Me.Controls.Add(Me._schermo_10)
        Me.Controls.Add(Me._schermo_9)
        Me.Controls.Add(Me._schermo_8)
        Me.Controls.Add(Me._schermo_7)
        Me.Controls.Add(Me._schermo_6)
        Me.Controls.Add(Me._schermo_5)
        Me.Controls.Add(Me._schermo_4)
        Me.Controls.Add(Me._schermo_3)
        Me.Controls.Add(Me._schermo_2)
        Me.Controls.Add(Me._schermo_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "MainScreen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "10"
        CType(Me._persona_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._comp_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._comp_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._comp_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._testa_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._persona_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._schermo_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnimLabels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompPictures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.persona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schermo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.testa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RideButtons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DirectionButtons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vetro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
