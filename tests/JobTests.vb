''' <summary>One test for each job of ../shared/JOBS.md, through the main form as the program opens it.</summary>
<Collection("Program folder")>
Public Class JobTests

    ''' <summary>
    ''' Deletes the save file first, so the last assertion shows that starting the form writes an
    ''' empty save file itself. The title must end with the executable's last write date in
    ''' yyyy-MM-dd form. Boxes 00 to 15 start with the same cards as SortedSample, but unsorted and
    ''' in mixed case.
    ''' </summary>
    <Fact>
    Public Sub Start_ShowsTitleSampleDealAndMakesEmptySaveFile()
        If File.Exists(FormDriver.SaveFile) Then File.Delete(FormDriver.SaveFile)
        Using driver As New FormDriver()
            Dim sDate = File.GetLastWriteTime(Path.Combine(FormDriver.ProgramFolder, "FinderForBridgePBNdeals.exe")).ToString("yyyy-MM-dd")
            Assert.StartsWith("Find Bridge Hands  In selected PBN-files. ", driver.Form.Text)
            Assert.EndsWith("Fileversion:    " & sDate, driver.Form.Text)
            Assert.Equal({"2354678", "32", "Q", "QJT", "9t", "AKq", "KAj", "KA987", "qj", "jt967", "9t876", "6", "KA", "845", "4532", "5432"}, driver.Suits(0))
            ' Box 20 is the first of the result boxes 20 to 35 that a clicked result row fills,
            ' and it stays hidden until then.
            Assert.False(driver.Box(20).Visible)
            ' The whole form must lie inside the primary screen's working area, not just overlap
            ' it.
            Assert.True(Screen.PrimaryScreen.WorkingArea.Contains(driver.Form.Bounds))
            Assert.Equal("", File.ReadAllText(FormDriver.SaveFile))
        End Using
    End Sub

    ''' <summary>
    ''' Click returns no text for a full valid deal, so the check raises no dialog. It sorts every
    ''' suit high to low in place, and that passed check is what lets Save run without the
    ''' not-checked message.
    ''' </summary>
    <Fact>
    Public Sub CheckInputData_SortsAFullDealAndAllowsSave()
        Using driver As New FormDriver()
            Assert.Empty(driver.Click("cmdCheckInputData"))
            Assert.Equal(FormDriver.SortedSample, driver.Suits(0))
            Assert.Empty(driver.Click("cmdSearchDealSave"))
        End Using
    End Sub

    ''' <summary>
    ''' The remembered folder is written before the click, so the single answered text, the folder
    ''' dialog's starting path, proves the dialog opened there. Picking the sub folder must then
    ''' show Label1, fill txtTopFolder and overwrite the start folder file.
    ''' </summary>
    <Fact>
    Public Sub SelectStartFolder_OpensOnRememberedFolderAndKeepsTheChoice()
        Using driver As New FormDriver(), folder As New PbnFolder()
            Dim sChosen = Path.GetDirectoryName(folder.Add(Path.Combine("sub", "deal.PBN"), PbnFolder.SampleDeal))
            File.WriteAllText(FormDriver.StartFolderFile, folder.Root)
            Assert.Equal({folder.Root}, driver.Click("cmdStartFolder", sChooseFolder:=sChosen))
            Assert.True(driver.Find(Of Label)("Label1").Visible)
            Assert.Equal(sChosen, driver.Find(Of TextBox)("txtTopFolder").Text)
            Assert.Equal(sChosen, File.ReadAllText(FormDriver.StartFolderFile))
        End Using
    End Sub

    ''' <summary>
    ''' Rows 0 to 2 of the file list are header rows, and row 0 carries the count and the root. Both
    ''' files share the root, so ordering by length puts a.PBN before sub\b.PBN. Checked indices 3
    ''' and 4 mean every listed file starts checked.
    ''' </summary>
    <Fact>
    Public Sub SearchForPbnFiles_ListsEachFileChecked()
        Using driver As New FormDriver(), folder As New PbnFolder()
            Dim sTopFile = folder.Add("a.PBN", PbnFolder.SampleDeal)
            Dim sSubFile = folder.Add(Path.Combine("sub", "b.PBN"), PbnFolder.SampleDeal)
            folder.List(driver)
            Dim files = driver.Find(Of CheckedListBox)("ListBoxAllFoundPBNfiles")
            Assert.Equal("2 PBN files was found in " & folder.Root, files.Items(0))
            Assert.Equal({sTopFile, sSubFile}, driver.Rows("ListBoxAllFoundPBNfiles").Skip(3).OrderBy(Function(s) s.Length))
            Assert.Equal({3, 4}, files.CheckedIndices.Cast(Of Integer))
        End Using
    End Sub

    <Fact>
    Public Sub SearchForBridgeDeal_ListsTheMatchingDealAndCountsEachDealOnce()
        Using driver As New FormDriver(), folder As New PbnFolder()
            Dim sOther = "AKQJT98.32.Q.765 T9.AKQ.AKJ.AK98 QJ.JT976.T9876.4 76.854.5432.QJT3"
            Dim sFile = Path.Combine(folder.Root, "deals.PBN")
            ' Written directly rather than through PbnFolder.Add, so the file has only Deal lines
            ' and no Event or Board tags. The sample is the second of three deals, and its row
            ' starts with 02.
            File.WriteAllText(sFile, String.Concat({sOther, PbnFolder.SampleDeal, sOther}.Select(Function(d) "[Deal ""N:" & d & """]" & vbLf)))
            folder.List(driver)
            ' Searching before any check is refused. After the check, the count row shows three
            ' deals read, so sOther is counted each time it appears.
            Assert.Equal({"Input data is incorrect or not checked"}, driver.Click("cmdSearchForDeal"))
            driver.Click("cmdCheckInputData")
            driver.Click("cmdSearchForDeal")
            Dim rows = driver.Rows("ListBoxFoundSearchedDeal")
            Assert.Equal({"02     " & vbTab & PbnFolder.SampleDeal & vbTab & sFile,
                          "3 deals was checked and 1 found.",
                          "Cards in hand and suit are searched, but can be in any place (NS, NH, ND, NC, ES, EH etc.))"}, rows.Skip(3))
        End Using
    End Sub

    ''' <summary>
    ''' The one deal is given from East, with the sample's hands rotated. Row 2, a header row,
    ''' leaves the result boxes hidden. Row 3, the found deal, fills boxes 20 to 35 with
    ''' SortedSample, so the East-first deal is shown in North, East, South, West order.
    ''' </summary>
    <Fact>
    Public Sub ShowFoundDeal_FillsTheResultBoxesFromTheClickedRow()
        Using driver As New FormDriver(), folder As New PbnFolder()
            File.WriteAllText(Path.Combine(folder.Root, "deal.PBN"), "[Board ""2""]" & vbLf & "[Deal ""E:T9.AKQ.AKJ.AK987 QJ.JT976.T9876.6 AK.854.5432.5432 8765432.32.Q.QJT""]")
            ' Here the check comes before listing, the reverse of the order in the search test
            ' above.
            driver.Click("cmdCheckInputData")
            folder.List(driver)
            driver.Click("cmdSearchForDeal")
            driver.ClickRow("ListBoxFoundSearchedDeal", 2)
            Assert.False(driver.Box(20).Visible)
            driver.ClickRow("ListBoxFoundSearchedDeal", 3)
            Assert.Equal(FormDriver.SortedSample, driver.Suits(20))
            Assert.True(Enumerable.Range(20, 16).All(Function(i) driver.Box(i).Visible))
        End Using
    End Sub

    ''' <summary>
    ''' The save file is emptied first. A Save before any check must leave it empty. After a check,
    ''' the file holds exactly the 16 sorted suits joined by tabs, with nothing after the last one.
    ''' </summary>
    <Fact>
    Public Sub SaveSearchDeal_WritesSortedSuitsAfterAPassedCheckOnly()
        Using driver As New FormDriver()
            File.WriteAllText(FormDriver.SaveFile, "")
            Assert.Equal({"Input data is incorrect or not checked"}, driver.Click("cmdSearchDealSave"))
            Assert.Equal("", File.ReadAllText(FormDriver.SaveFile))
            driver.Click("cmdCheckInputData")
            driver.Click("cmdSearchDealSave")
            Assert.Equal(String.Join(vbTab, FormDriver.SortedSample), File.ReadAllText(FormDriver.SaveFile))
        End Using
    End Sub

    ''' <summary>
    ''' Two forms are live at once and share the one save file. The saved deal is partial, with
    ''' empty boxes and a full 13-card suit. The fresh form must read it back with no dialog and
    ''' match the saving form's boxes after its check.
    ''' </summary>
    <Fact>
    Public Sub ReadSearchDeal_BringsBackTheSavedDealInANewStart()
        Using saving As New FormDriver()
            saving.Enter("", "AKQJT98", "QJT", "KQJ", "AKQJT98765432", "", "", "", "", "", "432", "AT98765432", "", "765432", "AK98765", "")
            saving.Click("cmdCheckInputData")
            saving.Click("cmdSearchDealSave")
            Using reading As New FormDriver()
                Assert.Empty(reading.Click("cmdSearchDealRead"))
                Assert.Equal(saving.Suits(0), reading.Suits(0))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Deleting the file lets the start create it empty. Reading that file gives one message and
    ''' leaves box 00 at its start value.
    ''' </summary>
    <Fact>
    Public Sub ReadSearchDeal_RefusesTheEmptyFileMadeAtStart()
        If File.Exists(FormDriver.SaveFile) Then File.Delete(FormDriver.SaveFile)
        Using driver As New FormDriver()
            Dim message = Assert.Single(driver.Click("cmdSearchDealRead"))
            Assert.StartsWith("Data length is incorrect.", message)
            Assert.Equal("2354678", driver.Box(0).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Only creation, showing and visibility are checked; the Using block disposes the form.
    ''' </summary>
    <Fact>
    Public Sub EarlierLayout_CanBeCreatedAndShown()
        Using form As New PBNfinder2021()
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
