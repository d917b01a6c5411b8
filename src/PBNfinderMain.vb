' Lets the user enter a bridge deal as sixteen suit holdings, checks it, finds PBN files under a
' chosen folder, and lists each deal in those files whose cards contain every entered holding. The
' check button reads the input boxes into txtCardsInputString and runs the validators in turn,
' setting bSearchDataIsOK, which both the deal search and the save button require. The folder and
' file buttons fill sSearchPath and a checked list of files. The deal search then reads each
' checked file, takes the deal string after each deal tag, turns it to North-first order and
' applies the same wildcard replacements as the search strings. It keeps the deal if all sixteen
' strings are found, and clicking a result row copies that deal into the output boxes. The
' handlers share arrays and flags such as txtCardsInputString, txtCardsSearchString and
' bSearchAll, and the chosen folder and a saved search are kept in files whose names are appended
' to the program folder path.
Imports System.IO

Public Class PBNfinderMain

    Private Sub PBNfinderMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clicking the radio button runs its CheckedChanged handler, so the form starts with the
        ' wildcard option boxes hidden and cleared.
        RB_WildCardOn.PerformClick()
        ' Clearing the input boxes with txtCardsZero also fills txtCardsTest with the fixed sample
        ' deal, because fSetInputCards writes that array on every call.
        bOK = fSetInputCards(txtCardsZero)
        ' Hides the result area until a result row is clicked.
        bOK = fShowOutputCards(False)

        ' txtCardsTest was filled by the call above, so this puts the sample deal into the input
        ' boxes.
        bOK = fSetInputCards(txtCardsTest)

        ' fInitialize fills sHand and sSuit, which the validators use to name seats and suits in
        ' their messages, so it must run before any check.
        bOK = fInitialize()
        cmdCheckInputData.Focus()

        ' Set default values for info
        Dim myVersionInfo As String
        myVersionInfo = ""
        Dim sProgramFullName As String
        Dim sProgramFolder As String
        Dim sProgramName As String
        sProgramFolder = My.Application.Info.DirectoryPath
        sProgramName = My.Application.Info.AssemblyName & ".exe"
        sProgramFullName = sProgramFolder & "\" & sProgramName

        ' Makes sure the saved-search file exists, so the read button has a file to open; an empty
        ' file then fails its length test instead of throwing. The name is appended directly to
        ' DirectoryPath, which has no trailing separator.
        If Not (System.IO.File.Exists(sProgramFolder & sSavedSearchString)) Then
            System.IO.File.WriteAllText(sProgramFolder & sSavedSearchString, "")

        Else
        End If

        Dim zCreationDate As Date
        ' FileDateTime gives the executable's file date, which is used here as the version stamp.
        zCreationDate = FileDateTime(sProgramFullName)
        Dim sn As String
        ' Two-digit padding: prefix 00 and keep the last two characters, so month 3 gives 003 and
        ' then 03, and month 11 gives 0011 and then 11.
        sn = "00" & Month(zCreationDate).ToString
        sn = sn.Substring((sn.Length - 2), 2)
        myVersionInfo += "   " & Year(zCreationDate).ToString & "-" & sn & "-"
        sn = "00" & DatePart(DateInterval.Day, zCreationDate).ToString
        sn = sn.Substring((sn.Length - 2), 2)
        myVersionInfo += sn
        ' The title ends with the date in yyyy-MM-dd form, preceded by the three spaces added
        ' above.
        Me.Text = "Find Bridge Hands  In selected PBN-files. Copyright Jon Q Example, Exampletown, Exampleland, 2021" & "   Fileversion: " & myVersionInfo
    End Sub

    ''' <summary>
    ''' Reads and validates the sixteen input holdings. Only a full pass sets bSearchDataIsOK, which
    ''' the deal search and the save button test before doing anything.
    ''' </summary>
    Private Sub cmdCheckInputData_Click(sender As Object, e As EventArgs) Handles cmdCheckInputData.Click
        ' To be used in program flow
        bSearchDataIsOK = False
        ' 1st  Read the input data
        bOK = fReadInputCards()
        ' 2nd Check  that data is correct, especially that there is not 2 same cards 
        bOK = fCheckIfDataToSearchForIsCorrect()
        ' The flag was cleared first, so a failed check also blocks a search that would otherwise
        ' run on earlier, valid data.
        bSearchDataIsOK = bOK
        If (bOK) Then
            cmdStartFolder.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Lets the user choose the top folder for the PBN file search, starting from the folder
    ''' remembered in a file next to the program, and stores the new choice back in that file.
    ''' </summary>
    Private Sub cmdStartFolder_Click(sender As Object, e As EventArgs) Handles cmdStartFolder.Click
        Dim sfStartFolder As String
        Dim sProgramFolder As String
        Dim sRead As String

        sProgramFolder = My.Application.Info.DirectoryPath()
        sfStartFolder = sProgramFolder & sSavedStartFolder
        ' On the first run the file does not exist, and the dialog keeps its default start path.
        If Not (File.Exists(sfStartFolder)) Then
        Else
            sRead = System.IO.File.ReadAllText(sfStartFolder)
            dlgSelectFolderPBN.SelectedPath = sRead
        End If

        ' Begining to select folder
        dlgSelectFolderPBN.RootFolder = Environment.SpecialFolder.MyComputer
        dlgSelectFolderPBN.ShowNewFolderButton = False
        ' Only OK stores a path; cancelling leaves sSearchPath and the remembered folder
        ' unchanged.
        If (dlgSelectFolderPBN.ShowDialog = DialogResult.OK) Then
            sSearchPath = dlgSelectFolderPBN.SelectedPath

            txtTopFolder.Visible = True
            Label1.Visible = True

            txtTopFolder.Text = sSearchPath
            ' Overwrites the remembered folder so the next run opens the dialog here.
            System.IO.File.WriteAllText(sfStartFolder, sSearchPath)
            cmdSearchForPBN.Focus()

        Else
            MsgBox("No Folder was Selected", MsgBoxStyle.Information, "Please select again")

        End If
    End Sub

    ''' <summary>
    ''' Lists the files matching sExtension under sSearchPath in the checked list box, each one
    ''' checked so it will be searched. Any exception, such as having no folder chosen yet, goes to
    ''' merr and shows its description.
    ''' </summary>
    Private Sub cmdSearchForPBN_Click(sender As Object, e As EventArgs) Handles cmdSearchForPBN.Click
        On Error GoTo merr
        Dim k As Integer

        k = 0

        ' bSearchAll is set by the two folder radio buttons and decides whether subfolders are
        ' included.
        If (bSearchAll) Then
            sAllPBNfiles = System.IO.Directory.GetFiles(sSearchPath, sExtension, IO.SearchOption.AllDirectories)
        Else
            sAllPBNfiles = System.IO.Directory.GetFiles(sSearchPath, sExtension, IO.SearchOption.TopDirectoryOnly)
        End If
        ' GetUpperBound gives the last index, so an empty result gives -1 and three files give 2;
        ' the count shown is iNumFiles + 1.
        iNumFiles = sAllPBNfiles.GetUpperBound(0)
        ListBoxAllFoundPBNfiles.Items.Clear()
        ListBoxAllFoundPBNfiles.Visible = False

        If (iNumFiles < 0) Then
            ' Message rows are added unchecked, so the deal search, which reads only checked rows,
            ' skips them.
            ListBoxAllFoundPBNfiles.Items.Add("No PBN files was found in " & sSearchPath & ".", False)
            ListBoxAllFoundPBNfiles.Items.Add("Perhaps you should click on 'Include Subfolders' radio button", False)
            ListBoxAllFoundPBNfiles.Items.Add("or select another starting folder", False)
        Else
            ListBoxAllFoundPBNfiles.Items.Add((iNumFiles + 1).ToString() & " PBN files was found in " & sSearchPath, False)
            ListBoxAllFoundPBNfiles.Items.Add("Only checked files are searched, you can uncheck if you want.", False)
            ListBoxAllFoundPBNfiles.Items.Add("Now proceed by clicking 'Search for Bridge Deal'.", False)
            ' Files start checked; the user can uncheck any file to leave it out of the deal
            ' search.
            While k <= iNumFiles
                ListBoxAllFoundPBNfiles.Items.Add(sAllPBNfiles(k), True)
                k += 1
            End While
        End If
        ListBoxAllFoundPBNfiles.Visible = True
        cmdSearchForDeal.Focus()
        Exit Sub
merr:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "In mdSearchForPBN")

    End Sub

    ''' <summary>
    ''' Scans every checked file for deal tags, turns each deal to North-first order, applies the
    ''' chosen wildcards, and adds a row for each deal in which all sixteen search strings are
    ''' found. Each row holds the two-digit deal number, the deal string and the file path separated
    ''' by tabs, which ListBoxFoundSearchedDeal_Click splits again. A closing row gives the deal and
    ''' match counts, and a summary row names the wildcard mode.
    ''' </summary>
    Private Sub cmdSearchForDeal_Click(sender As Object, e As EventArgs) Handles cmdSearchForDeal.Click
        Dim i As Integer, j As Integer
        Dim k As Integer
        Dim sPBN As String, sDealNo As String, sSearchSummary As String
        Dim ii As Integer, sFile As String, sPBNWhole As String
        Dim sThisDealPBN As String
        Dim sHands() As String
        Dim itemp As Integer
        Dim iCanidatCount As Integer
        iCanidatCount = 0
        Dim iDealCount As Integer
        iDealCount = 0
        ' As Save, searches only after a passed check; before any check the search strings are
        ' Nothing and each deal would give an error box.
        If Not (bSearchDataIsOK) Then
            MsgBox("Input data is incorrect or not checked", MsgBoxStyle.Exclamation, "First check input search data!")
            Exit Sub
        End If
        On Error GoTo merr
        ' Maximum also counts the three header rows, and Value is the row index of the file being
        ' read.
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = ListBoxAllFoundPBNfiles.Items.Count
        ProgressBar.Visible = True

        ' Builds txtCardsSearchString from the checked input, so the wildcard choices in effect at
        ' this click apply to the whole search.
        bOK = fSearchToWildcards()
        ' Debug output only: lists the sixteen search strings.
        For i = 0 To 15
            Debug.Write(txtCardsSearchString(i) & " ")
        Next
        Debug.WriteLine(" ")

        ' In fifth step continue searching in every file

        ListBoxFoundSearchedDeal.Items.Clear()
        ' iForDebug counts the deals passed to fChangePBNtoWild during this search.
        iForDebug = 0
        ListBoxFoundSearchedDeal.Items.Add("Below listed files are candidats, click on row to see for yourself")
        ListBoxFoundSearchedDeal.Items.Add("If no files are listed, especially if 'Honors', 'Pips' or 'Only Suit Length' are selected, there was PROBABLY no matching files")
        ListBoxFoundSearchedDeal.Items.Add("DealNo" & "  Deal PBN string" & "  (part of '[Deal' tag)" & "                                  " & "PBN Deal File Path and Name")
        ' Header rows were added unchecked, so only file rows reach the reading code.
        For i = 0 To (ListBoxAllFoundPBNfiles.Items.Count - 1)
            If (ListBoxAllFoundPBNfiles.GetItemCheckState(i) = CheckState.Checked) Then
                ProgressBar.Value = i
                ii = 0    ' Has no file index yet

                sFile = CStr(ListBoxAllFoundPBNfiles.Items(i))
                sPBNWhole = File.ReadAllText(sFile)

                ' Start looking for deals
                ' Looking for Start search string: [Deal
                k = 1
                ' Each pass handles one deal tag. ii starts just after the previous tag, so
                ' IndexOf finds the next deal. k numbers the deals within the file from 1, so the
                ' number shown is the deal's position in that file.
                While (sPBNWhole.IndexOf(sDealTag, ii) >= 0)
                    iDealCount += 1 'increase number of searched Deals
                    itemp = sPBNWhole.IndexOf(sDealTag, ii)             ' Position of [Deal
                    ' The offsets assume the seat letter sits 7 characters after the tag start and
                    ' the hands start 9 characters after it. 67 is 52 cards plus 12 dots between
                    ' suits plus 3 spaces between hands, so the slice holds exactly four 13-card
                    ' hands. A tag too close to the end of the file makes Substring throw, which
                    ' jumps to merr and ends the whole search.
                    sPBN = sPBNWhole.Substring(itemp + 9, 67)
                    ' The tag may begin with any seat, named by the letter before the colon; the
                    ' hands are turned so that North's comes first, as the result boxes expect.
                    j = "NESW".IndexOf(sPBNWhole.Substring(itemp + 7, 1))
                    ' j is 0 for North, which needs no change, and -1 for a letter not in NESW,
                    ' which is also left unchanged.
                    If (j > 0) Then
                        sHands = sPBN.Split(" ")
                        ' Example for East first (j = 1): the hands arrive as E S W N, so index 3
                        ' gives North, then (5-1) Mod 4 = 0 gives East, then 1 South and 2 West.
                        ' For South first (j = 2) the indexes are 2, 3, 0, 1.
                        sPBN = sHands(4 - j) & " " & sHands((5 - j) Mod 4) & " " & sHands((6 - j) Mod 4) & " " & sHands((7 - j) Mod 4)
                    End If
                    ' Only the copy used for matching gets wildcards; sPBN keeps the real cards
                    ' for the result row and the output boxes.
                    sThisDealPBN = fChangePBNtoWild(sPBN)
                    Debug.WriteLine(" after fChangePBNtoWild " & sThisDealPBN)
                    bOK = fCheckIfDealWasFoundInPBN(sThisDealPBN)
                    If bOK Then
                        iCanidatCount += 1
                        ' Pads numbers below 10 to two digits, such as 07. The row click handler
                        ' trims the trailing spaces again before its numeric test.
                        If (k < 10) Then
                            sDealNo = "0" & k.ToString & "     "
                        Else
                            sDealNo = k.ToString & "     "

                        End If
                        ListBoxFoundSearchedDeal.Items.Add(sDealNo & vbTab & sPBN & vbTab & sFile)
                    End If
                    ' Moving 10 characters past the tag start skips this tag, so the next IndexOf
                    ' cannot find it again.
                    ii = itemp + 10
                    k = k + 1
                End While
            End If
        Next
        ListBoxFoundSearchedDeal.Items.Add(iDealCount.ToString & " deals was checked and " & iCanidatCount.ToString & " found.")
        ' The summary states which wildcard replacements were active for this search.
        sSearchSummary = ""
        If (CB_honors.Checked) Then
            sSearchSummary += "Wildcards are used for Honors AKQJT" & vbTab
        End If
        ' The joining text is added whenever the honors part is present, whether or not a pips
        ' part follows.
        If (sSearchSummary = "") Then
        Else
            sSearchSummary += ", and "
        End If
        If (CB_pips.Checked) Then
            sSearchSummary += "Wildcards are used for Pip cards 98765432 " & vbTab
        End If
        If (CB_SuitLlengths.Checked) Then
            sSearchSummary += "Only suit lengths were significant, voids may fiv totally incorrect results"
        End If
        ' With no option checked, exact holdings are matched, but anywhere in the deal string.
        If (sSearchSummary = "") Then
            sSearchSummary = "Cards in hand and suit are searched, but can be in any place (NS, NH, ND, NC, ES, EH etc.))"
        End If
        ListBoxFoundSearchedDeal.Items.Add(sSearchSummary)


        ListBoxFoundSearchedDeal.Visible = True
        ProgressBar.Visible = False

        ListBoxFoundSearchedDeal.Visible = True
        ' The file list is only hidden; its items stay, so another deal search can run without
        ' listing the files again.
        ListBoxAllFoundPBNfiles.Visible = False
        Exit Sub
' Any exception in the loop ends the search here. Rows added so far remain, and the progress bar
' stays visible.
merr:
        MsgBox("Error in fShowAllFoundFiles", MsgBoxStyle.Critical, "from cmdSearshForPBN")


    End Sub


    ''' <summary>
    ''' Shows the clicked result deal in the output boxes. Header and summary rows are ignored
    ''' because they do not split into at least three tab-separated parts with a number first. A
    ''' result row splits into number, deal string and path.
    ''' </summary>
    Private Sub ListBoxFoundSearchedDeal_Click(sender As Object, e As EventArgs) Handles ListBoxFoundSearchedDeal.Click
        Dim sOut As String
        Dim j As Integer, i As Integer
        Dim sDeal() As String
        Dim sHands() As String
        Dim sSuitCards() As String
        Dim sPBNDeal As String

        sOut = CStr(ListBoxFoundSearchedDeal.SelectedItem)
        If (sOut Is Nothing) Then
            Exit Sub
        End If
        sDeal = sOut.Split(vbTab)
        If (sDeal.Length < 3) OrElse Not IsNumeric(sDeal(0).Trim()) Then
            Exit Sub
        End If
        sPBNDeal = sDeal(1)

        ' The deal string is North-first, with four hands separated by spaces and four suits by
        ' dots. So i is the hand and j the suit, filling txtCardsFound in the same seat-then-suit
        ' order as the boxes; for example, index 5 is East hearts.
        sHands = sPBNDeal.Split(" ")
        For i = 0 To 3
            For j = 0 To 3
                ' A void suit leaves an empty string between dots, so each hand still yields four
                ' entries.
                sSuitCards = sHands(i).Split(".")
                txtCardsFound(j + 4 * i) = sSuitCards(j)
            Next
        Next

        bOK = fSetOutputCards(txtCardsFound)
        bOK = fShowOutputCards(True)

    End Sub
    ''' <summary>
    ''' Runs the four checks in an order each one relies on. Characters come first, so later CInt
    ''' calls only see characters from sAllowedCards. Counts come next, so fTestOneSuit can read
    ''' exactly 13 characters per suit. Duplicates and gaps follow, and the sort runs last, which
    ''' also rewrites the input boxes. The first failing check ends the chain with False, after
    ''' showing its own message.
    ''' </summary>
    Private Function fCheckIfDataToSearchForIsCorrect() As Boolean
        Dim tLReturn As Boolean

        On Error GoTo merr
        tLReturn = False
        If Not (fCheckForAllowedCards()) Then
            Return tLReturn
        End If

        If Not (fCheckForCardCount()) Then
            Return tLReturn
        End If

        If Not (fCheckForDoubleCards()) Then
            Return tLReturn
        End If

        If Not (fSortCards()) Then
            Return tLReturn
        End If

        Return True
merr:
        MsgBox(Err.Description, vbOKOnly, "in fCheckIfDataToSearchForIsCorrect")
        Return tLReturn

    End Function
    ''' <summary>
    ''' Copies the sixteen output boxes into sCardsSearch in seat-then-suit order, North spades
    ''' first and West clubs last.
    ''' </summary>
    Private Function fMakeSearchArrays() As Boolean
        On Error GoTo merr
        Dim tLReturn As Boolean
        tLReturn = False
        sCardsSearch(0) = txtCards_20.Text
        sCardsSearch(1) = txtCards_21.Text
        sCardsSearch(2) = txtCards_22.Text
        sCardsSearch(3) = txtCards_23.Text
        sCardsSearch(4) = txtCards_24.Text
        sCardsSearch(5) = txtCards_25.Text
        sCardsSearch(6) = txtCards_26.Text
        sCardsSearch(7) = txtCards_27.Text
        sCardsSearch(8) = txtCards_28.Text
        sCardsSearch(9) = txtCards_29.Text
        sCardsSearch(10) = txtCards_30.Text
        sCardsSearch(11) = txtCards_31.Text
        sCardsSearch(12) = txtCards_32.Text
        sCardsSearch(13) = txtCards_33.Text
        sCardsSearch(14) = txtCards_34.Text
        sCardsSearch(15) = txtCards_35.Text

        Return True
merr:
        MsgBox("")

        Return tLReturn

    End Function

    ''' <summary>
    ''' Writes a sixteen-entry array into the input boxes in seat-then-suit order: index = 4 × seat
    ''' + suit, with seats N, E, S, W and suits S, H, D, C. It also refills txtCardsTest with a
    ''' fixed sample on every call, whatever array was passed.
    ''' </summary>
    Private Function fSetInputCards(sInfo() As String) As Boolean
        ' first set values in textboxes
        txtCards_00.Text = sInfo(0)   ' North  Spades
        txtCards_01.Text = sInfo(1)  ' North Hearts
        txtCards_02.Text = sInfo(2)  ' North  Diamonds
        txtCards_03.Text = sInfo(3)  ' North  Clubs

        txtCards_04.Text = sInfo(4)  ' East  Spades
        txtCards_05.Text = sInfo(5)   ' East Hearts
        txtCards_06.Text = sInfo(6)   ' East  Diamonds
        txtCards_07.Text = sInfo(7)   ' East  Clubs


        txtCards_08.Text = sInfo(8)  ' South Spades
        txtCards_09.Text = sInfo(9)   ' South Hearts
        txtCards_10.Text = sInfo(10)   ' South  Diamonds
        txtCards_11.Text = sInfo(11)   ' South  Clubs

        txtCards_12.Text = sInfo(12)  ' West  Spades
        txtCards_13.Text = sInfo(13)   ' West  Hearts
        txtCards_14.Text = sInfo(14)   ' West  Diamonds
        txtCards_15.Text = sInfo(15)   ' West  Clubs

        ' Then also set values in array cardsTest

        txtCardsTest(0) = "2354678"  ' North  Spades
        txtCardsTest(1) = "32"  ' North Hearts
        txtCardsTest(2) = "Q"  ' North  Diamonds
        txtCardsTest(3) = "QJT"  ' North  Clubs

        txtCardsTest(4) = "9t"  ' East  Spades
        txtCardsTest(5) = "AKq"   ' East Hearts
        txtCardsTest(6) = "KAj"   ' East  Diamonds
        txtCardsTest(7) = "KA987"   ' East  Clubs


        txtCardsTest(8) = "qj"  ' South Spades
        txtCardsTest(9) = "jt967"   ' South Hearts
        txtCardsTest(10) = "9t876"   ' South  Diamonds
        txtCardsTest(11) = "6"   ' South  Clubs

        txtCardsTest(12) = "KA"  ' West  Spades
        txtCardsTest(13) = "845"   ' West  Hearts
        txtCardsTest(14) = "4532"   ' West  Diamonds
        txtCardsTest(15) = "5432"   ' West  Clubs

    End Function
    ''' <summary>
    ''' Uses the same layout as fSetInputCards, but writes the result boxes 20 to 35 and touches no
    ''' other array.
    ''' </summary>
    Private Function fSetOutputCards(sInfo() As String) As Boolean
        ' first set values in textboxes
        txtCards_20.Text = sInfo(0)   ' North  Spades
        txtCards_21.Text = sInfo(1)  ' North Hearts
        txtCards_22.Text = sInfo(2)  ' North  Diamonds
        txtCards_23.Text = sInfo(3)  ' North  Clubs

        txtCards_24.Text = sInfo(4)  ' East  Spades
        txtCards_25.Text = sInfo(5)   ' East Hearts
        txtCards_26.Text = sInfo(6)   ' East  Diamonds
        txtCards_27.Text = sInfo(7)   ' East  Clubs


        txtCards_28.Text = sInfo(8)  ' South Spades
        txtCards_29.Text = sInfo(9)   ' South Hearts
        txtCards_30.Text = sInfo(10)   ' South  Diamonds
        txtCards_31.Text = sInfo(11)   ' South  Clubs

        txtCards_32.Text = sInfo(12)  ' West  Spades
        txtCards_33.Text = sInfo(13)   ' West  Hearts
        txtCards_34.Text = sInfo(14)   ' West  Diamonds
        txtCards_35.Text = sInfo(15)   ' West  Clubs

    End Function
    ''' <summary>
    ''' Shows or hides the whole result area together: its five images and sixteen boxes.
    ''' </summary>
    Private Function fShowOutputCards(ByVal bshowhide As Boolean) As Boolean
        Image20.Visible = bshowhide
        Image21.Visible = bshowhide
        Image22.Visible = bshowhide
        Image23.Visible = bshowhide
        Image24.Visible = bshowhide

        txtCards_20.Visible = bshowhide  ' North  Spades
        txtCards_21.Visible = bshowhide  ' North Hearts
        txtCards_22.Visible = bshowhide  ' North  Diamonds
        txtCards_23.Visible = bshowhide  ' North  Clubs

        txtCards_24.Visible = bshowhide  ' East  Spades
        txtCards_25.Visible = bshowhide   ' East Hearts
        txtCards_26.Visible = bshowhide   ' East  Diamonds
        txtCards_27.Visible = bshowhide   ' East  Clubs


        txtCards_28.Visible = bshowhide  ' South Spades
        txtCards_29.Visible = bshowhide   ' South Hearts
        txtCards_30.Visible = bshowhide   ' South  Diamonds
        txtCards_31.Visible = bshowhide   ' South  Clubs

        txtCards_32.Visible = bshowhide  ' West  Spades
        txtCards_33.Visible = bshowhide   ' West  Hearts
        txtCards_34.Visible = bshowhide   ' West  Diamonds
        txtCards_35.Visible = bshowhide   ' West  Clubs

    End Function
    ''' <summary>
    ''' Sorts each suit's cards from high to low, saves that seat-and-suit order in
    ''' txtCardsInputUnsorted and shows it in the input boxes. It then reorders the sixteen strings
    ''' of txtCardsInputString by length, longest first. After this, txtCardsInputString no longer
    ''' records which seat or suit a string came from: matching ignores placement, and saving uses
    ''' txtCardsInputUnsorted instead.
    ''' </summary>
    Private Function fSortCards() As Boolean
        On Error GoTo merr
        Dim tlReturn As Boolean
        Dim k As Integer
        Dim i, j As Integer
        Dim sCard As String
        Dim CardA() As Integer, CardX As Integer, itemp As Integer

        tlReturn = False
        ' the Cards are sorted.  The same number to be placed in same spot in every hand

        ' first sort the cards in hands ie if user clicked spades K,A,5,9,3 change to KA953
        ' first change input to number
        k = 0
        ' Ranks are A=14, K=13, Q=12, J=11 and T=10, with digits converted by CInt, so K,A,5,9,3
        ' becomes 13,14,5,9,3.
        While k < 16
            itemp = txtCardsInputString(k).Length
            ' A void gives itemp 0 and an empty array, so the loops below do nothing and the suit
            ' stays an empty string.
            ReDim CardA(0 To itemp - 1)
            i = 0
            While i < itemp
                sCard = txtCardsInputString(k)
                sCard = sCard.Substring(i, 1)
                If (sCard = "A") Then
                    CardA(i) = 14
                Else
                    If (sCard = "K") Then
                        CardA(i) = 13
                    Else
                        If (sCard = "Q") Then
                            CardA(i) = 12
                        Else
                            If (sCard = "J") Then
                                CardA(i) = 11
                            Else
                                If (sCard = "T") Then
                                    CardA(i) = 10
                                Else
                                    CardA(i) = CInt(sCard)
                                End If
                            End If
                        End If
                    End If
                End If
                i += 1
            End While

            ' then sort ( newest first) the number array
            If Not (itemp < 1) Then
                ' This bubble sort makes itemp passes, each swapping a smaller value rightward, so
                ' 13,14,5,9,3 ends as 14,13,9,5,3 and is written back as AK953. Matching depends
                ' on the deal string listing each suit in this same high-to-low order.
                For i = 0 To (itemp - 1)
                    For j = 0 To (itemp - 2)
                        If (CardA(j) < CardA(j + 1)) Then
                            CardX = CardA(j)
                            CardA(j) = CardA(j + 1)
                            CardA(j + 1) = CardX
                        End If
                    Next
                Next
            End If

            'Then change back to String
            sCard = ""
            For i = 0 To itemp - 1
                If (CardA(i) = 14) Then
                    sCard += "A"
                Else
                    If (CardA(i) = 13) Then
                        sCard += "K"
                    Else
                        If (CardA(i) = 12) Then
                            sCard += "Q"
                        Else
                            If (CardA(i) = 11) Then
                                sCard += "J"
                            Else
                                If (CardA(i) = 10) Then
                                    sCard += "T"
                                Else
                                    sCard += CardA(i).ToString
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            txtCardsInputString(k) = sCard

            k += 1
        End While

        ' So the cards should be sorted by now.. Hand by hand,  now move the number to right place (NS-SSS, NH-ES-HHH,ND-WS-DDD, nc-CCC)

        k = 0
        While k < 16
            ' Keeps the seat-and-suit order from before the length sort below; the save button
            ' writes this copy.
            txtCardsInputUnsorted(k) = txtCardsInputString(k)
            k += 1
        End While
        ' set input value in screen to be sorted ones)
        bOK = fSetInputCards(txtCardsInputString)
        tlReturn = True

        ' For verywork sorting then
        k = 0
        ' Fifteen bubble passes over neighbours 0 to 15 move longer strings forward. Equal lengths
        ' are never swapped, so they keep their order, and voids (length 0) end up last.
        While (k < 15)
            i = 0
            While (i < 15)
                If (txtCardsInputString(i).Length < txtCardsInputString(i + 1).Length) Then
                    sCard = txtCardsInputString(i)
                    txtCardsInputString(i) = txtCardsInputString(i + 1)
                    txtCardsInputString(i + 1) = sCard
                End If
                i += 1
            End While
            k += 1
        End While
        Debug.Write("Hand tobe searched")

        k = 0
        While k < 16
            Debug.Write(txtCardsInputString(k) & " ")

            k += 1
        End While
        Debug.WriteLine("")
        Return tlReturn
merr:
        MsgBox(Err.Description & vbCrLf & vbCrLf & "ii:  " & k.ToString & " jj:" & i.ToString & " kk:" & j.ToString & " ub:" & CardA.GetUpperBound(0).ToString, MsgBoxStyle.Critical, "In fSortCards")
        Debug.WriteLine(Err.Description & vbCrLf & "ii:" & k.ToString & " jj:" & i.ToString & " kk:" & j.ToString & " ub:" & CardA.GetUpperBound(0).ToString)
        Return tlReturn
    End Function

    ''' <summary>
    ''' Returns True when each of the sixteen search strings occurs somewhere in the wildcarded deal
    ''' string as a run of consecutive characters. The seat and suit where it occurs are not
    ''' checked, so a short string can match inside a longer holding or in another hand. An empty
    ''' search string (a void) always counts as found, because IndexOf with an empty string returns
    ''' 0. Tests run from index 15 (after the length sort, the shortest) to index 0; this order only
    ''' changes which test fails first.
    ''' </summary>
    Private Function fCheckIfDealWasFoundInPBN(sPBN As String) As Boolean
        On Error GoTo merr
        Dim tLReturn As Boolean

        tLReturn = False

        If (sPBN.IndexOf(txtCardsSearchString(15)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(14)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(13)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(12)) < 0) Then
            Return tLReturn
        End If

        If (sPBN.IndexOf(txtCardsSearchString(11)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(10)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(9)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(8)) < 0) Then
            Return tLReturn
        End If

        If (sPBN.IndexOf(txtCardsSearchString(7)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(6)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(5)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(4)) < 0) Then
            Return tLReturn
        End If

        If (sPBN.IndexOf(txtCardsSearchString(3)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(2)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(1)) < 0) Then
            Return tLReturn
        End If
        If (sPBN.IndexOf(txtCardsSearchString(0)) < 0) Then
            Return tLReturn
        End If
        '  So all Pips and Honors found
        Return True
merr:
        MsgBox(Err.Description, vbOKOnly, "in fCheckIfDealWasFoundInPBN")
        Return tLReturn

    End Function


    ''' <summary>
    ''' Copies the sixteen input boxes into txtCardsInputString, trimmed and upper-cased, so an
    ''' entry such as aq is read as AQ; nothing is validated here.
    ''' </summary>
    Private Function fReadInputCards() As Boolean
        txtCardsInputString(0) = txtCards_00.Text.Trim.ToUpper
        txtCardsInputString(1) = txtCards_01.Text.Trim.ToUpper
        txtCardsInputString(2) = txtCards_02.Text.Trim.ToUpper
        txtCardsInputString(3) = txtCards_03.Text.Trim.ToUpper

        txtCardsInputString(4) = txtCards_04.Text.Trim.ToUpper
        txtCardsInputString(5) = txtCards_05.Text.Trim.ToUpper
        txtCardsInputString(6) = txtCards_06.Text.Trim.ToUpper
        txtCardsInputString(7) = txtCards_07.Text.Trim.ToUpper

        txtCardsInputString(8) = txtCards_08.Text.Trim.ToUpper
        txtCardsInputString(9) = txtCards_09.Text.Trim.ToUpper
        txtCardsInputString(10) = txtCards_10.Text.Trim.ToUpper
        txtCardsInputString(11) = txtCards_11.Text.Trim.ToUpper

        txtCardsInputString(12) = txtCards_12.Text.Trim.ToUpper
        txtCardsInputString(13) = txtCards_13.Text.Trim.ToUpper
        txtCardsInputString(14) = txtCards_14.Text.Trim.ToUpper
        txtCardsInputString(15) = txtCards_15.Text.Trim.ToUpper

    End Function
    ''' <summary>
    ''' Fills sHand and sSuit so that, for any slot index i, sHand(i) is the seat and sSuit(i) the
    ''' suit of that box. This lets messages name a slot directly: slot 6, for example, gives East
    ''' and Diamonds.
    ''' </summary>
    Private Function fInitialize() As Boolean
        Dim tLReturn As Boolean
        tLReturn = True
        sHand(0) = "North"
        sHand(1) = "North"
        sHand(2) = "North"
        sHand(3) = "North"

        sHand(4) = "East"
        sHand(5) = "East"
        sHand(6) = "East"
        sHand(7) = "East"

        sHand(8) = "South"
        sHand(9) = "South"
        sHand(10) = "South"
        sHand(11) = "South"

        sHand(12) = "West"
        sHand(13) = "West"
        sHand(14) = "West"
        sHand(15) = "West"

        sSuit(0) = "Spades"
        sSuit(1) = "Hearts"
        sSuit(2) = "Diamonds"
        sSuit(3) = "Clubs"


        sSuit(4) = "Spades"
        sSuit(5) = "Hearts"
        sSuit(6) = "Diamonds"
        sSuit(7) = "Clubs"

        sSuit(8) = "Spades"
        sSuit(9) = "Hearts"
        sSuit(10) = "Diamonds"
        sSuit(11) = "Clubs"

        sSuit(12) = "Spades"
        sSuit(13) = "Hearts"
        sSuit(14) = "Diamonds"
        sSuit(15) = "Clubs"
        Return tLReturn

    End Function

    ''' <summary>
    ''' Records every character not found in sAllowedCards, together with the slot it came from,
    ''' then lists them all in one message naming seat and suit through sHand and sSuit. Returns
    ''' True only when no such character was found.
    ''' </summary>
    Private Function fCheckForAllowedCards() As Boolean
        Dim tLReturn As Boolean
        Dim sCard As String
        Dim i, j, ierrcount As Integer

        Dim sStringMiss() As String, sStringPos() As String
        Dim sMessage As String
        ReDim sStringMiss(0 To 52), sStringPos(0 To 52)

        ' Empty text marks an unused entry, so the message loop skips it.
        For j = 0 To 51
            sStringMiss(j) = ""
        Next

        For j = 0 To 51
            sStringPos(j) = CStr(-1)
        Next

        tLReturn = False
        On Error GoTo merr
        ierrcount = 0
        ' Check input data
        For i = 0 To 15   '4 person = North, East, South West; 4 - Suit = Spades, Hearts, Diamonds, Clubs
            For j = 0 To txtCardsInputString(i).Length - 1
                sCard = txtCardsInputString(i).Substring(j, 1)

                If (sAllowedCards.IndexOf(sCard) < 0) Then
                    ' Each bad character takes the next free entry; its slot number is stored as
                    ' text and turned back with CInt for the message.
                    sStringMiss(ierrcount) = sCard
                    sStringPos(ierrcount) = CStr(i)
                    ierrcount += 1
                End If
            Next
        Next

        If (ierrcount < 1) Then
            Return True
        End If

        sMessage = ""
        ' Example: a stray X typed in slot 9 produces "spurious card 'X' in South's hand in
        ' Hearts".
        For j = 0 To 51
            If (sStringMiss(j) <> "") Then
                sMessage += "There was spurious card '" & sStringMiss(j) & "' in " & sHand(CInt(sStringPos(j))) & "'s hand in " & sSuit(CInt(sStringPos(j))) & vbCrLf
            End If
        Next
        MsgBox(sMessage & vbCrLf & "Correct and try again", MsgBoxStyle.Critical, "Take screen copy of this!!!")
        Return tLReturn
merr:

        MsgBox(Err.Description & i.ToString & " " & j.ToString, MsgBoxStyle.Critical, "in fcheckforallowedcards")
        Return tLReturn

    End Function

    ''' <summary>
    ''' Joins the four suits of each seat, and the four seats of each suit, and requires each of
    ''' these eight strings to be exactly 13 characters, adding one message line per failure.
    ''' Example: North with 4+3+3+2 cards totals 12 and gives "Wrong amount of cards in North's
    ''' hand."
    ''' </summary>
    Private Function fCheckForCardCount() As Boolean
        Dim tLReturn As Boolean
        Dim sCardsHandSuit(0 To 8) As String
        Dim sMessage As String
        tLReturn = False
        sMessage = ""

        sCardsHandSuit(0) = txtCardsInputString(0) & txtCardsInputString(1) & txtCardsInputString(2) & txtCardsInputString(3)
        sCardsHandSuit(1) = txtCardsInputString(4) & txtCardsInputString(5) & txtCardsInputString(6) & txtCardsInputString(7)
        sCardsHandSuit(2) = txtCardsInputString(8) & txtCardsInputString(9) & txtCardsInputString(10) & txtCardsInputString(11)
        sCardsHandSuit(3) = txtCardsInputString(12) & txtCardsInputString(13) & txtCardsInputString(14) & txtCardsInputString(15)

        ' Suit totals use slots 0, 4, 8 and 12 for spades, and so on for the other suits, since
        ' index = 4 × seat + suit.
        sCardsHandSuit(4) = txtCardsInputString(0) & txtCardsInputString(4) & txtCardsInputString(8) & txtCardsInputString(12)
        sCardsHandSuit(5) = txtCardsInputString(1) & txtCardsInputString(5) & txtCardsInputString(9) & txtCardsInputString(13)
        sCardsHandSuit(6) = txtCardsInputString(2) & txtCardsInputString(6) & txtCardsInputString(10) & txtCardsInputString(14)
        sCardsHandSuit(7) = txtCardsInputString(3) & txtCardsInputString(7) & txtCardsInputString(11) & txtCardsInputString(15)
        ' Tested that every hand had 13 cards and every suit has 13 cards


        ' Test Hands
        If Not (sCardsHandSuit(0).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sHand(0) & "'s hand." & vbCrLf
        End If
        If Not (sCardsHandSuit(1).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sHand(4) & "'s hand." & vbCrLf
        End If
        If Not (sCardsHandSuit(2).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sHand(8) & "'s hand." & vbCrLf
        End If
        If Not (sCardsHandSuit(3).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sHand(12) & "'s hand." & vbCrLf
        End If

        ' Test Suits
        If Not (sCardsHandSuit(4).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sSuit(0) & "." & vbCrLf
        End If
        If Not (sCardsHandSuit(5).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sSuit(1) & "." & vbCrLf
        End If
        If Not (sCardsHandSuit(6).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sSuit(2) & "." & vbCrLf
        End If
        If Not (sCardsHandSuit(7).Length = 13) Then
            sMessage += "Wrong amount of cards in " & sSuit(3) & "." & vbCrLf
        End If

        If (sMessage = "") Then
            tLReturn = True
        Else
            MsgBox(sMessage & vbCrLf & "Correct and try again", MsgBoxStyle.Critical, "Take screen copy of this!!!")
        End If
        Return tLReturn


    End Function

    ''' <summary>
    ''' Builds each suit from the four seats, passes it to fTestOneSuit and gathers any problems
    ''' into one message. Returns True only when all four suits come back empty.
    ''' </summary>
    Private Function fCheckForDoubleCards() As Boolean
        Dim tlReturn As Boolean
        Dim sCheckString As String
        Dim sTotalMessage As String
        Dim sTestSuit As String
        sTotalMessage = ""
        On Error GoTo merr
        tlReturn = False

        ' Slots 0, 4, 8 and 12 are the spades of North, East, South and West.
        sTestSuit = txtCardsInputString(0) & txtCardsInputString(4) & txtCardsInputString(8) & txtCardsInputString(12)
        sCheckString = fTestOneSuit(sTestSuit)
        If (sCheckString <> "") Then
            sTotalMessage += "In Spades: " & sCheckString & vbCrLf
        End If

        sTestSuit = txtCardsInputString(1) & txtCardsInputString(5) & txtCardsInputString(9) & txtCardsInputString(13)
        sCheckString = fTestOneSuit(sTestSuit)
        If (sCheckString <> "") Then
            sTotalMessage += "In Hearts: " & sCheckString & vbCrLf
        End If

        sTestSuit = txtCardsInputString(2) & txtCardsInputString(6) & txtCardsInputString(10) & txtCardsInputString(14)
        sCheckString = fTestOneSuit(sTestSuit)
        If (sCheckString <> "") Then
            sTotalMessage += "In Diamonds: " & sCheckString & vbCrLf
        End If

        sTestSuit = txtCardsInputString(3) & txtCardsInputString(7) & txtCardsInputString(11) & txtCardsInputString(15)
        sCheckString = fTestOneSuit(sTestSuit)
        If (sCheckString <> "") Then
            sTotalMessage += "In Clubs: " & sCheckString & vbCrLf
        End If

        If (sTotalMessage = "") Then
            tlReturn = True
            Return tlReturn
        End If

        ' Display message AND exit
        tlReturn = False
        MsgBox(sTotalMessage & vbCrLf & vbCrLf & "Correct and try again", MsgBoxStyle.Critical, "Take screen copy of this!!!")
        Return tlReturn

merr:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "in fCheckForDoubleCards")
        Return False

    End Function

    ''' <summary>
    ''' Counts each rank of a 13-card suit and reports missing and repeated ranks. Each entry of ai
    ''' starts at -1, so after counting, -1 means missing, 0 means once, and above 0 means repeated.
    ''' Example: AAQJT98765432 leaves ai(13) = -1 and ai(14) = 1, giving "missing card(s) K, and
    ''' following card(s) are several times A". A correct suit returns an empty string.
    ''' </summary>
    Private Function fTestOneSuit(sSuit As String) As String
        Dim tlReturn As String
        Dim j, jj As Integer
        Dim sCard As String
        Dim sMiss As String
        Dim sDouble As String
        sMiss = ""
        sDouble = ""
        Dim ai(14) As Integer

        On Error GoTo merr
        For j = 0 To 14
            ai(j) = -1
        Next
        jj = 0

        ' Reads exactly 13 characters. fCheckForCardCount has already required this length, and
        ' Substring would throw on a shorter suit.
        For j = 0 To 12
            sCard = sSuit.Substring(j, 1)
            If (sCard = "A") Then
                ai(14) += 1
            Else
                If (sCard = "K") Then
                    ai(13) += 1
                Else
                    If (sCard = "Q") Then
                        ai(12) += 1
                    Else
                        If (sCard = "J") Then
                            ai(11) += 1
                        Else
                            If (sCard = "T") Then
                                ai(10) += 1
                            Else
                                ' Digits index ai by their own value, 2 to 9, matching the rank
                                ' numbers used for honors.
                                jj = CInt(sCard)
                                ai(jj) += 1
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' if no double then look for Missing
        sMiss = ""
        ' Ranks are listed from 2 up to A, so the message names low cards first.
        For j = 2 To 14
            If (ai(j) = -1) Then
                If (j = 14) Then
                    sMiss += "A"
                Else
                    If (j = 13) Then
                        sMiss += "K"
                    Else
                        If (j = 12) Then
                            sMiss += "Q"
                        Else
                            If (j = 11) Then
                                sMiss += "J"
                            Else
                                If (j = 10) Then
                                    sMiss += "T"
                                Else
                                    sMiss += j.ToString
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next

        sDouble = ""
        For j = 2 To 14
            If (ai(j) > 0) Then
                If (j = 14) Then
                    sDouble += "A"
                Else
                    If (j = 13) Then
                        sDouble += "K"
                    Else
                        If (j = 12) Then
                            sDouble += "Q"
                        Else
                            If (j = 11) Then
                                sDouble += "J"
                            Else
                                If (j = 10) Then
                                    sDouble += "T"
                                Else
                                    sDouble += j.ToString
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' A non-empty list on either side makes the suit fail.
        If (sMiss <> "") Or (sDouble <> "") Then
            Return "missing card(s) " & sMiss & ", and following card(s) are several times " & sDouble
        End If
        Return ""

merr:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "ftestonesuit")
        Return tlReturn

    End Function

    ''' <summary>
    ''' Top folder only: the next file listing leaves out subfolders. The handler does not read
    ''' Checked, so it runs whenever the event fires for this button.
    ''' </summary>
    Private Sub RB_tf_CheckedChanged(sender As Object, e As EventArgs) Handles RB_tf.CheckedChanged
        bSearchAll = False
    End Sub

    ''' <summary>
    ''' Includes subfolders in the next file listing; like the handler above, it does not read
    ''' Checked.
    ''' </summary>
    Private Sub RB_all_CheckedChanged(sender As Object, e As EventArgs) Handles RB_all.CheckedChanged
        bSearchAll = True
    End Sub
    ''' <summary>
    ''' Shows the three wildcard option boxes, clears them, and swaps which of the two radio buttons
    ''' is visible, so only the opposite choice can be clicked next.
    ''' </summary>
    Private Sub RB_WildCardOff_CheckedChanged(sender As Object, e As EventArgs) Handles RB_WildCardOff.CheckedChanged
        RB_WildCardOn.Visible = True
        RB_WildCardOff.Visible = False
        CB_honors.Visible = True
        CB_pips.Visible = True
        CB_SuitLlengths.Enabled = True
        CB_SuitLlengths.Visible = True
        CB_SuitLlengths.Checked = False
        CB_honors.Checked = False
        CB_pips.Checked = False
        bStandardSearch = True
    End Sub

    ''' <summary>
    ''' Hides and clears the three option boxes, so the next search uses exact holdings, and swaps
    ''' the radio buttons' visibility back.
    ''' </summary>
    Private Sub RB_WildCardOn_CheckedChanged(sender As Object, e As EventArgs) Handles RB_WildCardOn.CheckedChanged
        RB_WildCardOn.Visible = False
        RB_WildCardOff.Visible = True
        CB_honors.Visible = False
        CB_pips.Visible = False
        CB_SuitLlengths.Enabled = False
        CB_SuitLlengths.Visible = False
        CB_SuitLlengths.Checked = False
        CB_honors.Checked = False
        CB_pips.Checked = False
        bStandardSearch = False
    End Sub
    ''' <summary>
    ''' Copies txtCardsInputString into txtCardsSearchString and applies the same replacements that
    ''' fChangePBNtoWild applies to deal strings: honors to H, pips to x, or every card to z for
    ''' suit lengths. Both sides must use the same mapping, or a wildcarded search string could
    ''' never match a deal. Example with honors and pips checked: AK953 becomes HHxxx.
    ''' </summary>
    Private Function fSearchToWildcards() As Boolean
        On Error GoTo merr
        Dim tLReturn As Boolean

        Dim i As Integer
        tLReturn = False
        i = 0
        While (i < 16)
            txtCardsSearchString(i) = txtCardsInputString(i)
            i += 1
        End While


        i = 0
        While (i < 16)
            If (CB_honors.Checked) Then
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("A", "H")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("K", "H")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("Q", "H")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("J", "H")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("T", "H")
            End If
            If (CB_pips.Checked) Then
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("9", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("8", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("7", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("6", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("5", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("4", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("3", "x")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("2", "x")

            End If
            ' In suit-length mode a four-card holding becomes zzzz, which matches any holding of
            ' four or more cards in the deal string.
            If (CB_SuitLlengths.Checked) Then
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("A", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("K", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("Q", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("J", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("T", "z")

                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("9", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("8", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("7", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("6", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("5", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("4", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("3", "z")
                txtCardsSearchString(i) = txtCardsSearchString(i).Replace("2", "z")
            End If

            i += 1
        End While
        Return tLReturn
merr:
        MsgBox(Err.GetException, vbOKOnly, "in fSearchToWildcards")
        Return tLReturn

    End Function

    ''' <summary>
    ''' Applies the checked wildcard replacements to one deal string. Dots and spaces are untouched,
    ''' so hand and suit boundaries survive. The function name is assigned first, so the error path
    ''' returns the input unchanged.
    ''' </summary>
    Private Function fChangePBNtoWild(sPBN As String) As String
        fChangePBNtoWild = sPBN
        On Error GoTo merr
        If (CB_honors.Checked) Then
            sPBN = sPBN.Replace("A", "H")
            sPBN = sPBN.Replace("K", "H")
            sPBN = sPBN.Replace("Q", "H")
            sPBN = sPBN.Replace("J", "H")
            sPBN = sPBN.Replace("T", "H")
        End If
        ' The lower-case x cannot clash with the upper-case card letters or with H.
        If (CB_pips.Checked) Then
            sPBN = sPBN.Replace("9", "x")
            sPBN = sPBN.Replace("8", "x")
            sPBN = sPBN.Replace("7", "x")
            sPBN = sPBN.Replace("6", "x")
            sPBN = sPBN.Replace("5", "x")
            sPBN = sPBN.Replace("4", "x")
            sPBN = sPBN.Replace("3", "x")
            sPBN = sPBN.Replace("2", "x")
        End If

        If (CB_SuitLlengths.Checked) Then
            sPBN = sPBN.Replace("A", "z")
            sPBN = sPBN.Replace("K", "z")
            sPBN = sPBN.Replace("Q", "z")
            sPBN = sPBN.Replace("J", "z")
            sPBN = sPBN.Replace("T", "z")
            sPBN = sPBN.Replace("9", "z")
            sPBN = sPBN.Replace("8", "z")
            sPBN = sPBN.Replace("7", "z")
            sPBN = sPBN.Replace("6", "z")
            sPBN = sPBN.Replace("5", "z")
            sPBN = sPBN.Replace("4", "z")
            sPBN = sPBN.Replace("3", "z")
            sPBN = sPBN.Replace("2", "z")
        End If
        iForDebug += 1

        Return sPBN
merr:
        MsgBox(Err.GetException, vbOKOnly, "in fChangePBNtoWild")
        Return fChangePBNtoWild

    End Function

    ''' <summary>
    ''' Loads a saved search from its file into txtCardsInputString and the input boxes, after
    ''' checking the length. The loaded cards are not validated here; the check button does that.
    ''' </summary>
    Private Sub cmdSearchDealRead_Click(sender As Object, e As EventArgs) Handles cmdSearchDealRead.Click

        Dim sfSave As String
        Dim sfFolder As String

        Dim i As Integer
        Dim s As String
        Dim sRows() As String

        i = 0
        sfFolder = My.Application.Info.DirectoryPath()
        sfSave = sfFolder & sSavedSearchString

        s = System.IO.File.ReadAllText(sfSave)


        ' A saved deal is 16 suit strings joined by 15 tabs: 52 cards + 15 tabs = 67 characters
        ' as read; a void first or last suit leaves a tab at an end.
        If (s.Length <> 67) Then
            MsgBox("Data length is incorrect." & vbCrLf & "Cannot use data from" & vbCrLf & sfSave, MsgBoxStyle.Exclamation, "Check file, 52 characters, spaced with 15 tabs")
            Exit Sub
        End If

        ' The sixteen tab-separated parts come back in the saved seat-and-suit order, with empty
        ' parts for voids.
        sRows = s.Split(vbTab)

        i = 0
        While i < 16
            txtCardsInputString(i) = sRows(i)
            i += 1
        End While

        bOK = fSetInputCards(txtCardsZero)
        bOK = fSetInputCards(txtCardsInputString)

    End Sub

    ''' <summary>
    ''' Saves the last checked deal as 16 suit strings joined by tabs, which cmdSearchDealRead reads
    ''' back. It writes txtCardsInputUnsorted because txtCardsInputString has been reordered by
    ''' length and no longer follows seat-and-suit order.
    ''' </summary>
    Private Sub cmdSearchDealSave_Click(sender As Object, e As EventArgs) Handles cmdSearchDealSave.Click
        Dim sfSave As String
        Dim sfFolder As String
        Dim s As String
        Dim i As Integer

        sfFolder = My.Application.Info.DirectoryPath()
        sfSave = sfFolder & sSavedSearchString

        If Not (bSearchDataIsOK) Then
            MsgBox("Input data is incorrect or not checked", MsgBoxStyle.Exclamation, "First check input search data!")
            Exit Sub
        End If

        s = ""
        i = 0
        ' Tabs follow only the first fifteen strings, so the file holds exactly 15 tabs and no
        ' trailing one.
        While (i < 15)
            s += txtCardsInputUnsorted(i) & vbTab
            i += 1
        End While
        s += txtCardsInputUnsorted(15)
        System.IO.File.WriteAllText(sfSave, s)


    End Sub

    Private Sub CB_suitLlengths_Click(sender As Object, e As EventArgs) Handles CB_SuitLlengths.Click
        ' Click runs after the box has already toggled itself; the answer sets the final state. Yes
        ' also clears honors and pips, so suit-length mode never mixes with the other two.
        theAns = MsgBox("Normally you should not use this altrnative, " & vbCrLf & "are you sure that only suit lengths are checked", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Answer")
        If (theAns = MsgBoxResult.Yes) Then
            CB_SuitLlengths.Checked = True
            ' Unchecking these in code raises no Click event, so CB_honors_Click and CB_pips_Click
            ' do not run here.
            CB_honors.Checked = False
            CB_pips.Checked = False
        Else
            CB_SuitLlengths.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Honors and pips wildcards can be combined with each other but not with suit-length mode, so
    ''' choosing either one clears it. Setting Checked from code raises no Click event, so the
    ''' suit-length prompt does not appear.
    ''' </summary>
    Private Sub CB_honors_Click(sender As Object, e As EventArgs) Handles CB_honors.Click
        CB_SuitLlengths.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule as for honors: choosing pips clears suit-length mode without a prompt.
    ''' </summary>
    Private Sub CB_pips_Click(sender As Object, e As EventArgs) Handles CB_pips.Click
        CB_SuitLlengths.Checked = False
    End Sub
End Class
