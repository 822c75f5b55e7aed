<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class bf
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        InitializeComponent()
    End Sub

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LOADING As System.Windows.Forms.Button
End Class
