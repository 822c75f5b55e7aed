Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents bass1 As System.Windows.Forms.Button
    Public WithEvents _sole_6 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_7 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_8 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_9 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_10 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_11 As System.Windows.Forms.PictureBox
    Public WithEvents _sole_12 As System.Windows.Forms.PictureBox
    Public WithEvents CodeTextBox12 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox11 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox10 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox9 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox8 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox7 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox6 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox5 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox4 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox3 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox2 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox1 As System.Windows.Forms.TextBox
    Public WithEvents CodeTextBox0 As System.Windows.Forms.TextBox
    Public WithEvents GoButton02 As System.Windows.Forms.Button
    Public WithEvents GoButton12 As System.Windows.Forms.Button
    Public WithEvents column1 As System.Windows.Forms.TextBox
    Public WithEvents aiutoD As System.Windows.Forms.TextBox
    Public WithEvents InputTextBox As System.Windows.Forms.TextBox
    Public WithEvents basso As System.Windows.Forms.TextBox
    Public WithEvents BoardButton40 As System.Windows.Forms.Button
    Public WithEvents BoardButton39 As System.Windows.Forms.Button
    Public WithEvents BoardButton38 As System.Windows.Forms.Button
    Public WithEvents BoardButton37 As System.Windows.Forms.Button
    Public WithEvents BoardButton36 As System.Windows.Forms.Button
    Public WithEvents BoardButton35 As System.Windows.Forms.Button
    Public WithEvents BoardButton34 As System.Windows.Forms.Button
    Public WithEvents BoardButton33 As System.Windows.Forms.Button
    Public WithEvents BoardButton32 As System.Windows.Forms.Button
    Public WithEvents BoardButton31 As System.Windows.Forms.Button
    Public WithEvents BoardButton30 As System.Windows.Forms.Button
    Public WithEvents BoardButton29 As System.Windows.Forms.Button
    Public WithEvents BoardButton28 As System.Windows.Forms.Button
    Public WithEvents BoardButton27 As System.Windows.Forms.Button
    Public WithEvents BoardButton26 As System.Windows.Forms.Button
    Public WithEvents BoardButton25 As System.Windows.Forms.Button
    Public WithEvents BoardButton24 As System.Windows.Forms.Button
    Public WithEvents BoardButton23 As System.Windows.Forms.Button
    Public WithEvents BoardButton22 As System.Windows.Forms.Button
    Public WithEvents BoardButton21 As System.Windows.Forms.Button
    Public WithEvents BoardButton20 As System.Windows.Forms.Button
    Public WithEvents BoardButton19 As System.Windows.Forms.Button
    Public WithEvents BoardButton18 As System.Windows.Forms.Button
    Public WithEvents BoardButton17 As System.Windows.Forms.Button
    Public WithEvents BoardButton16 As System.Windows.Forms.Button
    Public WithEvents BoardButton15 As System.Windows.Forms.Button
    Public WithEvents BoardButton14 As System.Windows.Forms.Button
    Public WithEvents BoardButton13 As System.Windows.Forms.Button
    Public WithEvents BoardButton12 As System.Windows.Forms.Button
    Public WithEvents BoardButton11 As System.Windows.Forms.Button
    Public WithEvents BoardButton10 As System.Windows.Forms.Button
    Public WithEvents BoardButton9 As System.Windows.Forms.Button
    Public WithEvents BoardButton8 As System.Windows.Forms.Button
    Public WithEvents BoardButton7 As System.Windows.Forms.Button
    Public WithEvents BoardButton6 As System.Windows.Forms.Button
    Public WithEvents BoardButton5 As System.Windows.Forms.Button
    Public WithEvents BoardButton4 As System.Windows.Forms.Button
    Public WithEvents BoardButton3 As System.Windows.Forms.Button
    Public WithEvents BoardButton2 As System.Windows.Forms.Button
    Public WithEvents BoardButton1 As System.Windows.Forms.Button
    Public WithEvents GoButton22 As System.Windows.Forms.Button
    Public WithEvents PROVA As System.Windows.Forms.Button
    Public WithEvents BoardButton0 As System.Windows.Forms.Button
    Public WithEvents MessageLabel02 As System.Windows.Forms.Label
    Public WithEvents MessageLabel12 As System.Windows.Forms.Label
    Public WithEvents rifres As System.Windows.Forms.PictureBox
    Public WithEvents _Quit_3 As System.Windows.Forms.Label
    Public WithEvents _Quit_4 As System.Windows.Forms.Label
    Public WithEvents _Quit_5 As System.Windows.Forms.Label
    Public WithEvents _Quit_0 As System.Windows.Forms.Label
    Public WithEvents _Quit_1 As System.Windows.Forms.Label
    Public WithEvents _Quit_2 As System.Windows.Forms.Label
    Public WithEvents CONTRLS As System.Windows.Forms.Label
    Public WithEvents _biscia_4 As System.Windows.Forms.PictureBox
    Public WithEvents _biscia_3 As System.Windows.Forms.PictureBox
    Public WithEvents _biscia_2 As System.Windows.Forms.PictureBox
    Public WithEvents _biscia_1 As System.Windows.Forms.PictureBox
    Public WithEvents _fiumi_1000 As System.Windows.Forms.PictureBox
    Public WithEvents StatusLabel0 As System.Windows.Forms.Label
    Public WithEvents StatusLabel1 As System.Windows.Forms.Label
    Public WithEvents StatusLabel8 As System.Windows.Forms.Label
    Public WithEvents _sole_5 As System.Windows.Forms.PictureBox
    Public WithEvents _quadri_0 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_5 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_6 As System.Windows.Forms.PictureBox
    Public WithEvents _cuore_7 As System.Windows.Forms.PictureBox

End Class
