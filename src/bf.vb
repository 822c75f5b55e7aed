' Routes clicks on this form's buttons to game code, passing the clicked element's position within
' each control array.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class bf
    Inherits System.Windows.Forms.Form

    Private Sub botto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles botto.Click
        ' GetIndex maps the sender to its position in the botto array.
        Dim Index As Short = botto.GetIndex(eventSender)

        ' Only stores the index in a shared field rather than calling a routine.
        GameModule.lettera = Index
    End Sub
    Private Sub alberi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles alberi.Click
        Dim Index As Short = alberi.GetIndex(eventSender)

        CardGame.muovaALB(Index)
    End Sub
    Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
        Dim Index As Short = Quit.GetIndex(eventSender)

        GameModule.SCHIOCCquit(Index)
    End Sub
    Private Sub prova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prova.Click
        ' No index is passed, since prova is not a control array.
        StoryScenes.prova2()
    End Sub
End Class
