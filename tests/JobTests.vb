''' <summary>One test for each job of ../shared/JOBS.md, through the main form as the program opens it.</summary>
<Collection("Program folder")>
Public Class JobTests

    Public Sub New()
        FormDriver.SetProgramValue("bSearchDataIsOK", False)
    End Sub

    <Fact>
    Public Sub Start_ShowsTitleSampleDealAndMakesEmptySaveFile()
        If File.Exists(FormDriver.SaveFile) Then File.Delete(FormDriver.SaveFile)
        Using driver As New FormDriver()
            Dim sDate = File.GetLastWriteTime(Path.Combine(FormDriver.ProgramFolder, "FinderForBridgePBNdeals.exe")).ToString("yyyy-MM-dd")
            Assert.StartsWith("Find Bridge Hands  In selected PBN-files. ", driver.Form.Text)
            Assert.EndsWith("Fileversion:    " & sDate, driver.Form.Text)
            Assert.Equal({"2354678", "32", "Q", "QJT", "9t", "AKq", "KAj", "KA987", "qj", "jt967", "9t876", "6", "KA", "845", "4532", "5432"}, driver.Suits(0))
            Assert.False(driver.Box(20).Visible)
            Assert.Equal("", File.ReadAllText(FormDriver.SaveFile))
        End Using
    End Sub

    <Fact>
    Public Sub SearchForBridgeDeal_ListsTheMatchingDealAndCountsEachDealOnce()
        Using driver As New FormDriver(), folder As New PbnFolder()
            Dim sOther = "AKQJT98.32.Q.765 T9.AKQ.AKJ.AK98 QJ.JT976.T9876.4 76.854.5432.QJT3"
            Dim sFile = folder.Add("deals.PBN", sOther, PbnFolder.SampleDeal, sOther)
            driver.Click("cmdCheckInputData")
            folder.List(driver)
            driver.Click("cmdSearchForDeal")
            Dim rows = driver.Rows("ListBoxFoundSearchedDeal")
            Assert.Equal({"02     " & vbTab & PbnFolder.SampleDeal & vbTab & sFile,
                          "3 deals was checked and 1 found.",
                          "Cards in hand and suit are searched, but can be in any place (NS, NH, ND, NC, ES, EH etc.))"}, rows.Skip(3))
        End Using
    End Sub

    <Fact>
    Public Sub EarlierLayout_CanBeCreatedAndShown()
        Using form As New PBNfinder2021()
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
