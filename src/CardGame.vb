' Holds the game's module-wide state: fixed-size arrays, screen-size constants and plain integer
' fields, all public, so any code in the project can read or change them.
Partial Module CardGame
    ''' <summary>
    ''' Array bounds are inclusive, so punti(999) holds 1000 entries and blocato(1, 999) is 2 by
    ''' 1000.
    ''' </summary>
    Public punti(999) As String, blocato(1, 999) As Integer, ultimo6(6) As String, blocatoT(1, 999) As Integer
    ''' <summary>
    ''' mangia and mangia2 start at 999, the top index of the 0 to 999 arrays.
    ''' </summary>
    Public dire(99, 3) As String, mangia As Integer = 999, mangia2 As Integer = 999, mangCUOR As Integer = 0
    Public Cnascosto(9, 99) As Integer

    Public Const tCOMINC As Integer = 20, comi As Integer = 10, vedi As Integer = 18
    Public Const ScreenWidthTwips As Long = 11967
    Public Const ScreenHeightTwips As Long = 9000
    Public Const screenW As Integer = 825, screenH As Integer = 605
    Public carta1(999) As String, Pairings(7, 1, 3, 1) As Integer
    Public campoA As Integer
    Public bottA As Integer
    Public bottW As Integer
    Public SavedGameIndex As Integer
    Public ExploreFinished As Integer
    Public pros As Integer
    Public strada As Integer
    Public bastanza As Integer
    Public prestto As Integer
End Module
