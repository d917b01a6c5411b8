''' <summary>
''' Shared global state and constants for searching PBN files for deals; arrays declared with upper
''' bound 15 hold 16 slots, indexed 0 to 15.
''' </summary>
Module PBNsearchGlobals
    Public myRoutine As String = ""
    Public theAns As Integer = 0
    Public myBTN As Integer = 0
    Public iForDebug As Integer = 0
    Public myOK As Boolean = False
    Public bOK As Boolean = False
    Public bStandardSearch As Boolean = True
    Public bSearchDataIsOK As Boolean = False
    Public txtCardsInputString(15) As String ' Suchmaske
    Public txtCardsInputUnsorted(15) As String ' Suchmaske
    Public txtCardsInputStringInteger(15) As Integer ' Suchmaske
    Public txtCardsSearchString(15) As String ' gefüllt droppdownList
    Public txtCardsFound(15) As String ' zum Suchen ohne Jokerkarten
    Public txtCardsZero(15) As String ' zum Suchen nur Jokerkarten
    Public txtCardsTest(15) As String ' zum leeren Prüfen
    ''' <summary>
    ''' Prefix of a PBN Deal tag line, including the space before the tag value.
    ''' </summary>
    Public Const sDealTag As String = "[Deal "
    Public sHand(15) As String
    Public sSuit(15) As String
    ''' <summary>
    ''' Card ranks from ace down to two, with T standing for ten.
    ''' </summary>
    Public sAllowedCards As String = "AKQJT98765432"
    Public iNumFiles As Integer
    Public iNumDirs As Integer
    Public aDirectories() As String
    Public sSearchPath As String
    Public Const sExtension As String = "*.PBN"
    Public bSearchAll As Boolean = True
    Public sAllPBNfiles() As String
    ''' <summary>
    ''' Upper bound 16 gives these arrays 17 slots, one more than the arrays above.
    ''' </summary>
    Public sCardsSearch(16) As String
    Public sCardsFound(16) As String
    ''' <summary>
    ''' The leading backslash lets these names be appended directly to a folder path.
    ''' </summary>
    Public Const sSavedSearchString As String = "\mySearhedPBN.txt"
    Public Const sSavedStartFolder As String = "\myStartFolder.txt"
End Module
