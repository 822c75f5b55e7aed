Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' WithEvents lets a handler declared with "Handles _cuore_8.Click" follow whatever PictureBox
    ''' this field holds. Assigning another control moves the handler to it, and setting the field
    ''' to Nothing detaches it. The declaration creates no control, so the field stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Public WithEvents _cuore_8 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_9 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_10 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_11 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_12 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_13 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_14 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_15 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_16 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_17 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_18 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_19 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_20 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_21 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_22 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_23 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_24 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_25 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_26 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_27 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Other forms and modules can read and replace this Public field directly, not only code
    ''' inside MainForm.
    ''' </summary>
    Public WithEvents StatusLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is giallo(0), the first item of the giallo array.
    ''' </summary>
    Public WithEvents _giallo_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' The river fields are independent, so their order and numbering here do not affect layout or
    ''' event wiring.
    ''' </summary>
    Public WithEvents _fiumi_1005 As System.Windows.Forms.PictureBox
    Public WithEvents _fiumi_1003 As System.Windows.Forms.PictureBox
    Public WithEvents _fiumi_1004 As System.Windows.Forms.PictureBox
    Public WithEvents StatusLabel7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The quadri pictures are declared from 100 down to 35. Declaration order has no effect at run
    ''' time, so code that walks the pictures in order cannot rely on it.
    ''' </summary>
    Public WithEvents _quadri_100 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_99 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_98 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_97 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_96 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_95 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_94 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_93 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_92 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_91 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_90 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_89 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_88 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_87 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_86 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_85 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_84 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_83 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_82 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_81 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_80 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_79 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_78 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_77 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_76 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_75 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_74 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_73 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_72 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_71 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_70 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_69 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_68 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_67 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_66 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_65 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_64 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_63 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_62 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_61 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_60 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_59 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_58 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_57 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_56 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_55 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_54 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_53 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_52 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_51 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_50 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_49 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_48 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_47 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_46 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_45 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_44 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_43 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_42 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_41 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_40 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_39 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_38 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_37 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_36 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_35 As System.Windows.Forms.PictureBox

#End Region

End Class
