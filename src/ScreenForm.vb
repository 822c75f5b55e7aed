' Dispatches clicks from the form's indexed control arrays. Each handler asks its array for the
' clicked element's index with GetIndex, then either stores that index in the shared lettera
' variable or hands it to a game routine. Only the ride buttons also call CardGame.ProcessMove, so
' direction, persona and vetro clicks merely record a choice in lettera.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Class ScreenForm

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "VETRO"

    Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
        ' GetIndex maps the sender back to its position in the Quit array.
        Dim index As Short = Quit.GetIndex(eventSender)
        SCHIOCCquit(index)

    End Sub

    Private Sub RideButtons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RideButtons.Click
        Dim index As Short = RideButtons.GetIndex(eventSender)

        ' lettera already holds this button's index by the time ProcessMove runs.
        lettera = index
        CardGame.ProcessMove()

    End Sub


    Private Sub DirectionButtons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DirectionButtons.Click
        Dim index As Short = DirectionButtons.GetIndex(eventSender)

        lettera = index
    End Sub

    Private Sub persona_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles persona.Click
        Dim index As Short = persona.GetIndex(eventSender)

        lettera = index
    End Sub

    Private Sub vetro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles vetro.Click
        Dim index As Short = vetro.GetIndex(eventSender)

        lettera = index
    End Sub

    Private Sub AnimLabels_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AnimLabels.Click
        Dim index As Short = AnimLabels.GetIndex(eventSender)

        CardGame.SCHIOCCanim(index)
    End Sub

    ''' <summary>
    ''' prova is a single control rather than an array, so no index is read.
    ''' </summary>
    Private Sub prova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prova.Click
        StoryScenes.prova2()

    End Sub

#End Region

End Class
