Partial Class bf
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _botto_1000 As System.Windows.Forms.Button
    Public WithEvents _botto_1001 As System.Windows.Forms.Button
    Public WithEvents _botto_1002 As System.Windows.Forms.Button
    Public WithEvents prova As System.Windows.Forms.Button
    Public WithEvents _botto_1003 As System.Windows.Forms.Button
    Public WithEvents _Quit_3 As System.Windows.Forms.Label
    Public WithEvents _Quit_4 As System.Windows.Forms.Label
    Public WithEvents _Quit_2 As System.Windows.Forms.Label
    Public WithEvents _colori_0 As System.Windows.Forms.Label
    Public WithEvents _colori_1 As System.Windows.Forms.Label
    Public WithEvents _colori_2 As System.Windows.Forms.Label
    Public WithEvents _Quit_0 As System.Windows.Forms.Label
    Public WithEvents _Quit_1 As System.Windows.Forms.Label
    Public WithEvents hunter As System.Windows.Forms.Label
    Public WithEvents _piedi_102 As System.Windows.Forms.Label
    Public WithEvents _piedi_101 As System.Windows.Forms.Label
    Public WithEvents _piedi_100 As System.Windows.Forms.Label
    Public WithEvents _piedi_99 As System.Windows.Forms.Label
    Public WithEvents _piedi_98 As System.Windows.Forms.Label
    Public WithEvents _piedi_97 As System.Windows.Forms.Label
    Public WithEvents _piedi_96 As System.Windows.Forms.Label
    Public WithEvents _piedi_95 As System.Windows.Forms.Label
    Public WithEvents _piedi_94 As System.Windows.Forms.Label
    Public WithEvents _piedi_93 As System.Windows.Forms.Label
    Public WithEvents _piedi_92 As System.Windows.Forms.Label
    Public WithEvents _piedi_91 As System.Windows.Forms.Label
    Public WithEvents _piedi_90 As System.Windows.Forms.Label
    Public WithEvents _piedi_89 As System.Windows.Forms.Label
    Public WithEvents _piedi_88 As System.Windows.Forms.Label
    Public WithEvents _piedi_87 As System.Windows.Forms.Label
    Public WithEvents _piedi_86 As System.Windows.Forms.Label
    Public WithEvents _piedi_85 As System.Windows.Forms.Label
    Public WithEvents _piedi_84 As System.Windows.Forms.Label
    Public WithEvents _piedi_83 As System.Windows.Forms.Label
    Public WithEvents _piedi_82 As System.Windows.Forms.Label
    Public WithEvents _piedi_81 As System.Windows.Forms.Label
    Public WithEvents _piedi_80 As System.Windows.Forms.Label
    Public WithEvents _piedi_79 As System.Windows.Forms.Label
    Public WithEvents _piedi_78 As System.Windows.Forms.Label
    Public WithEvents _piedi_77 As System.Windows.Forms.Label
    Public WithEvents _piedi_76 As System.Windows.Forms.Label
    Public WithEvents _piedi_75 As System.Windows.Forms.Label
    Public WithEvents _piedi_74 As System.Windows.Forms.Label
    Public WithEvents _piedi_73 As System.Windows.Forms.Label
    Public WithEvents _piedi_72 As System.Windows.Forms.Label
    Public WithEvents _piedi_71 As System.Windows.Forms.Label
    Public WithEvents _piedi_70 As System.Windows.Forms.Label
    Public WithEvents _piedi_69 As System.Windows.Forms.Label
    Public WithEvents _piedi_68 As System.Windows.Forms.Label
    Public WithEvents _piedi_67 As System.Windows.Forms.Label
    Public WithEvents _piedi_66 As System.Windows.Forms.Label
    Public WithEvents _piedi_65 As System.Windows.Forms.Label
    Public WithEvents _piedi_64 As System.Windows.Forms.Label
    Public WithEvents _piedi_63 As System.Windows.Forms.Label
    Public WithEvents _piedi_62 As System.Windows.Forms.Label
    Public WithEvents _piedi_61 As System.Windows.Forms.Label
    Public WithEvents _piedi_60 As System.Windows.Forms.Label
    Public WithEvents _piedi_59 As System.Windows.Forms.Label
    Public WithEvents _piedi_58 As System.Windows.Forms.Label
    Public WithEvents _piedi_57 As System.Windows.Forms.Label
    Public WithEvents _piedi_56 As System.Windows.Forms.Label
    Public WithEvents _piedi_55 As System.Windows.Forms.Label
    Public WithEvents _piedi_54 As System.Windows.Forms.Label
    Public WithEvents _piedi_53 As System.Windows.Forms.Label
    Public WithEvents _piedi_52 As System.Windows.Forms.Label
    Public WithEvents _piedi_51 As System.Windows.Forms.Label
    Public WithEvents _piedi_50 As System.Windows.Forms.Label
    Public WithEvents _piedi_49 As System.Windows.Forms.Label
    Public WithEvents _piedi_48 As System.Windows.Forms.Label
    Public WithEvents _piedi_47 As System.Windows.Forms.Label
    Public WithEvents _piedi_46 As System.Windows.Forms.Label
    Public WithEvents _piedi_45 As System.Windows.Forms.Label
    Public WithEvents _piedi_44 As System.Windows.Forms.Label
    Public WithEvents _piedi_43 As System.Windows.Forms.Label
    Public WithEvents _piedi_42 As System.Windows.Forms.Label
    Public WithEvents _piedi_41 As System.Windows.Forms.Label
    Public WithEvents _piedi_40 As System.Windows.Forms.Label
    Public WithEvents _piedi_39 As System.Windows.Forms.Label
    Public WithEvents _piedi_38 As System.Windows.Forms.Label
    Public WithEvents _piedi_37 As System.Windows.Forms.Label
    Public WithEvents _piedi_36 As System.Windows.Forms.Label
    Public WithEvents _piedi_35 As System.Windows.Forms.Label
    Public WithEvents _piedi_34 As System.Windows.Forms.Label
    Public WithEvents _piedi_33 As System.Windows.Forms.Label
    Public WithEvents _piedi_32 As System.Windows.Forms.Label
    Public WithEvents _piedi_31 As System.Windows.Forms.Label
    Public WithEvents _piedi_30 As System.Windows.Forms.Label
    Public WithEvents _piedi_29 As System.Windows.Forms.Label
    Public WithEvents _piedi_28 As System.Windows.Forms.Label
    Public WithEvents _piedi_27 As System.Windows.Forms.Label
    Public WithEvents _piedi_26 As System.Windows.Forms.Label
    Public WithEvents _piedi_25 As System.Windows.Forms.Label
    Public WithEvents _piedi_24 As System.Windows.Forms.Label
    Public WithEvents _piedi_23 As System.Windows.Forms.Label
    Public WithEvents _piedi_22 As System.Windows.Forms.Label
End Class
