' Routes clicks on the form's controls and control arrays to the game's routines, and defers the
' game's start until Load has finished. The Quit, sun and heart arrays pass the clicked member's
' index to their routine. The river array passes its index to SplashRivers. Several handlers
' instead write a number into the shared field lettera for other code to read, with no argument
' passed.
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	Private Sub Contrls_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CONTRLS.Click
		' Puts 1000 into lettera, the same field the button arrays below fill with their index, so
		' code reading it sees this button as choice 1000.
		lettera = 1000
	End Sub
	''' <summary>
	''' Load runs once, before the form is shown; the game starts from the message loop just after
	''' it, once the window is mapped, before any click can reach the handlers below.
	''' </summary>
	Private Sub a_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
		BeginInvoke(New MethodInvoker(AddressOf OPENSTACK))
	End Sub
	Private Sub PROVA_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles PROVA.Click
		prova2()
	End Sub
	Private Sub wisdom_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles wisdom.Click
		' The menu below waits inside this click; the label lets go of the mouse so the clicks reach the buttons.
		wisdom.Capture = False
		SCHIOCCwisd()
	End Sub
	Private Sub rifres_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles rifres.Click
		SCHIOCCrifr()
	End Sub
	Private Sub bass1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles bass1.Click
		SCHIOCCbass1()
	End Sub
	Private Sub Quit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Quit.Click
		' GetIndex tells which member of the Quit array raised the click, since all members share
		' this one handler.
		Dim Index As Short = Quit.GetIndex(eventSender)
		SCHIOCCquit(Index)
	End Sub
	Private Sub bn_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ActionButtons.Click
		Dim Index As Short = ActionButtons.GetIndex(eventSender)
		' lettera is set first so that it already holds this button's index when bottoneSCIELTO
		' runs.
		lettera = Index
		bottoneSCIELTO()
	End Sub
    Private Sub go2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ListPageButtons.Click
		Dim Index As Short = ListPageButtons.GetIndex(eventSender)
		' Only stores the index; nothing is called here, so the page choice takes effect wherever
		' lettera is next read.
		lettera = Index
    End Sub
	Private Sub fiumi_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fiumi.Click
		Dim Index As Short = fiumi.GetIndex(eventSender)
		SplashRivers(Index)
	End Sub
	Private Sub quadri_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles quadri.Click
		Dim Index As Short = quadri.GetIndex(eventSender)
		SCHIOCCquad0(999)
	End Sub
	Private Sub sole_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles SunPictures.Click
		Dim Index As Short = SunPictures.GetIndex(eventSender)
		SCHIOCCsole(Index)
	End Sub
	Private Sub cuore_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cuore.Click
		Dim Index As Short = cuore.GetIndex(eventSender)
		SCHIOCCcuor(Index)
	End Sub
	Private Sub fame_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles HungerPictures.Click
		Dim Index As Short = HungerPictures.GetIndex(eventSender)
		SCHIOCCcuor(Index)
	End Sub
	Private Sub biscia_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles biscia.Click
		Dim Index As Short = biscia.GetIndex(eventSender)
		SCHIOCCbisc()
	End Sub
End Class
