''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
<Collection("Program folder")>
Public Class RuleTests

    ''' <summary>
    ''' Each case passes the check on the start sample first and then breaks one box: a rank outside
    ''' the allowed set, an extra card in East's hearts, or a doubled card in West's spades. The
    ''' failed check must also withdraw the earlier pass, so Save is refused again. The message may
    ''' continue after the named fault and its line break.
    ''' </summary>
    <Theory>
    <InlineData(0, "8765431", "There was spurious card '1' in North's hand in Spades")>
    <InlineData(5, "AKQ2", "Wrong amount of cards in East's hand." & vbCrLf & "Wrong amount of cards in Hearts.")>
    <InlineData(12, "AA", "In Spades: missing card(s) K, and following card(s) are several times A")>
    Public Sub CheckInputData_NamesTheFaultAndRefusesSaveAfterAnEarlierPass(iSlot As Integer, sSuit As String, sMessage As String)
        Using driver As New FormDriver()
            driver.Click("cmdCheckInputData")
            driver.Box(iSlot).Text = sSuit
            Dim message = Assert.Single(driver.Click("cmdCheckInputData"))
            Assert.StartsWith(sMessage & vbCrLf, message)
            Assert.Equal({"Input data is incorrect or not checked"}, driver.Click("cmdSearchDealSave"))
        End Using
    End Sub

    ''' <summary>
    ''' On Cancel, Click returns the dialog's starting folder and then the follow-up message box.
    ''' txtTopFolder stays hidden and the remembered folder file is left unchanged.
    ''' </summary>
    <Fact>
    Public Sub SelectStartFolder_CancelKeepsTheRememberedFolder()
        Using driver As New FormDriver(), folder As New PbnFolder()
            File.WriteAllText(FormDriver.StartFolderFile, folder.Root)
            Assert.Equal({folder.Root, "No Folder was Selected"}, driver.Click("cmdStartFolder", DialogResult.Cancel))
            Assert.False(driver.Find(Of TextBox)("txtTopFolder").Visible)
            Assert.Equal(folder.Root, File.ReadAllText(FormDriver.StartFolderFile))
        End Using
    End Sub

    ''' <summary>
    ''' With RB_tf and a PBN file only in sub, the list holds exactly the three advice rows and no
    ''' file rows.
    ''' </summary>
    <Fact>
    Public Sub SearchForPbnFiles_TopFolderOnlyLeavesSubfoldersOutAndAdvises()
        Using driver As New FormDriver(), folder As New PbnFolder()
            folder.Add(Path.Combine("sub", "deal.PBN"), PbnFolder.SampleDeal)
            folder.List(driver, "RB_tf")
            Assert.Equal({"No PBN files was found in " & folder.Root & ".",
                          "Perhaps you should click on 'Include Subfolders' radio button",
                          "or select another starting folder"}, driver.Rows("ListBoxAllFoundPBNfiles"))
        End Using
    End Sub

    ''' <summary>
    ''' The first listing sets the folder; deleting it makes the second listing fail with exactly
    ''' one dialog, whose text is not checked. The folder is recreated because PbnFolder.Dispose
    ''' deletes Root recursively.
    ''' </summary>
    <Fact>
    Public Sub SearchForPbnFiles_MissingFolderGivesAnErrorMessage()
        Using driver As New FormDriver(), folder As New PbnFolder()
            folder.List(driver)
            Directory.Delete(folder.Root)
            Assert.Single(driver.Click("cmdSearchForPBN"))
            Directory.CreateDirectory(folder.Root)
        End Using
    End Sub

    ''' <summary>
    ''' a.PBN has one deal and b.PBN two. Unchecking b leaves a count of one, so unchecked files are
    ''' never read. IndexOf uses the full path because the file rows are full paths.
    ''' </summary>
    <Fact>
    Public Sub SearchForBridgeDeal_ReadsCheckedFilesOnly()
        Using driver As New FormDriver(), folder As New PbnFolder()
            folder.Add("a.PBN", PbnFolder.SampleDeal)
            folder.Add("b.PBN", PbnFolder.SampleDeal, PbnFolder.SampleDeal)
            driver.Click("cmdCheckInputData")
            folder.List(driver, "RB_tf")
            Dim files = driver.Find(Of CheckedListBox)("ListBoxAllFoundPBNfiles")
            files.SetItemChecked(files.Items.IndexOf(Path.Combine(folder.Root, "b.PBN")), False)
            driver.Click("cmdSearchForDeal")
            Assert.Contains("1 deals was checked and 1 found.", driver.Rows("ListBoxFoundSearchedDeal"))
        End Using
    End Sub

    ''' <summary>
    ''' The deal tag is cut off with no closing quote or bracket. The search must stop with exactly
    ''' this one message.
    ''' </summary>
    <Fact>
    Public Sub SearchForBridgeDeal_DealCutShortEndsTheSearchWithAMessage()
        Using driver As New FormDriver(), folder As New PbnFolder()
            File.WriteAllText(Path.Combine(folder.Root, "cut.PBN"), "% PBN" & vbLf & "[Deal ""N:AKQJ.T98")
            driver.Click("cmdCheckInputData")
            folder.List(driver)
            Assert.Equal({"Error in fShowAllFoundFiles"}, driver.Click("cmdSearchForDeal"))
        End Using
    End Sub

    ''' <summary>Each deal differs from the sample only in what its wildcard makes alike.</summary>
    <Theory>
    <InlineData("CB_honors", "8765432.32.Q.KJT T9.AKQ.AKJ.AQ987 QJ.JT976.T9876.6 AK.854.5432.5432", "Wildcards are used for Honors AKQJT" & vbTab & ", and ")>
    <InlineData("CB_pips", "8765432.42.Q.QJT T9.AKQ.AKJ.AK987 QJ.JT976.T9876.6 AK.853.5432.5432", "Wildcards are used for Pip cards 98765432 " & vbTab)>
    <InlineData("CB_SuitLlengths", "AKQJT98.32.Q.QJT 76.AKQ.AKJ.AK987 54.JT976.T9876.6 32.854.5432.5432", "Only suit lengths were significant, voids may fiv totally incorrect results")>
    Public Sub SearchForBridgeDeal_WildcardFindsWhatTheExactSearchMisses(sWildcard As String, sDeal As String, sWildcardRow As String)
        ' Each deal is first missed by the exact search. RB_WildCardOff then shows the wildcard
        ' boxes, and the chosen box is clicked with Yes, the answer CB_SuitLlengths asks for. The
        ' four header and result rows are skipped before the count row and the wildcard row.
        Using driver As New FormDriver(), folder As New PbnFolder()
            folder.Add("deal.PBN", sDeal)
            driver.Click("cmdCheckInputData")
            folder.List(driver)
            driver.Click("cmdSearchForDeal")
            Assert.Contains("1 deals was checked and 0 found.", driver.Rows("ListBoxFoundSearchedDeal"))
            driver.Click("RB_WildCardOff")
            driver.Click(sWildcard, DialogResult.Yes)
            driver.Click("cmdSearchForDeal")
            Assert.Equal({"1 deals was checked and 1 found.", sWildcardRow}, driver.Rows("ListBoxFoundSearchedDeal").Skip(4))
        End Using
    End Sub

    ''' <summary>
    ''' CB_honors stays checked when the suit-length question is answered No. A Yes checks suit
    ''' lengths and clears honors, so the two cannot be on together. RB_WildCardOn hides both boxes
    ''' and unchecks suit lengths.
    ''' </summary>
    <Fact>
    Public Sub WildcardOptions_ToggleShowsAndClearsTheBoxesAndSuitLengthsAsksFirst()
        Using driver As New FormDriver()
            Dim honors = driver.Find(Of CheckBox)("CB_honors")
            Dim suitLengths = driver.Find(Of CheckBox)("CB_SuitLlengths")
            driver.Click("RB_WildCardOff")
            Assert.True(honors.Visible AndAlso driver.Find(Of CheckBox)("CB_pips").Visible)
            driver.Click("CB_honors")
            Assert.Single(driver.Click("CB_SuitLlengths", DialogResult.No))
            Assert.False(suitLengths.Checked)
            Assert.True(honors.Checked)
            driver.Click("CB_SuitLlengths", DialogResult.Yes)
            Assert.True(suitLengths.Checked)
            Assert.False(honors.Checked)
            driver.Click("RB_WildCardOn")
            Assert.False(honors.Visible OrElse suitLengths.Visible OrElse suitLengths.Checked)
        End Using
    End Sub
End Class
