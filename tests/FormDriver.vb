''' <summary>
''' Runs PBNfinderMain as the program does and works it as a user would: types into its boxes,
''' clicks its controls, answers the message boxes and the folder dialog it opens, and keeps the
''' files of the program folder as it found them.
''' </summary>
Friend NotInheritable Class FormDriver
    Implements IDisposable

    Public Shared ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(PBNfinderMain).Assembly.Location)
    Public Shared ReadOnly SaveFile As String = Path.Combine(ProgramFolder, "mySearhedPBN.txt")
    Public Shared ReadOnly StartFolderFile As String = Path.Combine(ProgramFolder, "myStartFolder.txt")

    ''' <summary>The sample deal of the start, each suit sorted high to low, North, East, South, West.</summary>
    Public Shared ReadOnly SortedSample As String() = {"8765432", "32", "Q", "QJT", "T9", "AKQ", "AKJ", "AK987",
                                                      "QJ", "JT976", "T9876", "6", "AK", "854", "5432", "5432"}

    ''' <summary>The program folder's files as the tests found them, put back after each test.</summary>
    Private Shared ReadOnly KeptFiles As Dictionary(Of String, String) = {SaveFile, StartFolderFile}.ToDictionary(
        Function(f) f, Function(f) If(File.Exists(f), File.ReadAllText(f), Nothing))
    Public ReadOnly Form As PBNfinderMain

    ''' <summary>Starts the form as a fresh start of the program does, with Save not yet allowed.</summary>
    Public Sub New()
        GetType(PBNfinderMain).Assembly.GetType("FinderForBridgePBNdeals.PBNsearchGlobals").GetField("bSearchDataIsOK").SetValue(Nothing, False)
        Form = New PBNfinderMain()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(sName As String) As T
        Return CType(Form.Controls.Find(sName, True)(0), T)
    End Function

    Public Function Box(iSlot As Integer) As TextBox
        Return Find(Of TextBox)("txtCards_" & iSlot.ToString("00"))
    End Function

    ''' <summary>Types 16 suits into the input boxes 00 to 15.</summary>
    Public Sub Enter(ParamArray sSuits As String())
        For i = 0 To 15
            Box(i).Text = sSuits(i)
        Next
    End Sub

    Public Function Suits(iFirst As Integer) As String()
        Return Enumerable.Range(iFirst, 16).Select(Function(i) Box(i).Text).ToArray()
    End Function

    Public Function Rows(sListBox As String) As String()
        Return Find(Of ListBox)(sListBox).Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Clicks a button, radio button or check box; each dialog it opens is answered by pressing the
    ''' button named by answer. Returns the text of the dialogs it answered.
    ''' </summary>
    Public Function Click(sName As String, Optional answer As DialogResult = DialogResult.OK, Optional sChooseFolder As String = Nothing) As List(Of String)
        Dim control = Find(Of Control)(sName)
        Dim performClick = control.GetType().GetMethod("PerformClick")
        Return Answering(answer, sChooseFolder, Sub() If performClick Is Nothing Then RaiseClick(control) Else performClick.Invoke(control, Nothing))
    End Function

    ''' <summary>Selects a row of a list box and clicks it.</summary>
    Public Sub ClickRow(sListBox As String, iRow As Integer)
        Dim list = Find(Of ListBox)(sListBox)
        list.SelectedIndex = iRow
        RaiseClick(list)
    End Sub

    Private Shared Sub RaiseClick(control As Control)
        control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Function Answering(answer As DialogResult, sChooseFolder As String, action As Action) As List(Of String)
        Dim answered As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() AnswerOpenDialogs(answer, sChooseFolder, answered)
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return answered
    End Function

    ''' <summary>
    ''' A message box is answered with its text; the folder dialog with the folder it opened on,
    ''' after the folder to choose, if any, is picked.
    ''' </summary>
    Private Sub AnswerOpenDialogs(answer As DialogResult, sChooseFolder As String, answered As List(Of String))
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Dim textField = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim tree = dialog.Controls.OfType(Of TreeView).FirstOrDefault()
            If tree IsNot Nothing Then
                Dim folderDialog = CType(tree.GetType().GetField("parentDialog", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tree), FolderBrowserDialog)
                answered.Add(folderDialog.SelectedPath)
                If sChooseFolder IsNot Nothing Then folderDialog.SelectedPath = sChooseFolder
            Else
                answered.Add(If(textField Is Nothing, dialog.Text, CStr(textField.GetValue(dialog))))
            End If
            Dim buttons = dialog.Controls.OfType(Of Button).ToDictionary(Function(b) b.Text.Replace("&", ""))
            buttons(If(buttons.ContainsKey(answer.ToString()), answer.ToString(), "OK")).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        For Each kept In KeptFiles
            If kept.Value Is Nothing Then
                File.Delete(kept.Key)
            Else
                File.WriteAllText(kept.Key, kept.Value)
            End If
        Next
    End Sub
End Class

''' <summary>Writes PBN files in a new folder, each deal in its own board as a [Deal "N:..."] tag.</summary>
Friend NotInheritable Class PbnFolder
    Implements IDisposable

    Public Const SampleDeal As String = "8765432.32.Q.QJT T9.AKQ.AKJ.AK987 QJ.JT976.T9876.6 AK.854.5432.5432"
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "pbn" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Root)
    End Sub

    Public Function Add(sRelativePath As String, ParamArray sDeals As String()) As String
        Dim sFile = Path.Combine(Root, sRelativePath)
        Directory.CreateDirectory(Path.GetDirectoryName(sFile))
        File.WriteAllText(sFile, "% PBN 2.1" & vbLf & String.Concat(sDeals.Select(Function(d, i) _
            "[Event ""Test""]" & vbLf & "[Board """ & (i + 1).ToString() & """]" & vbLf & "[Deal ""N:" & d & """]" & vbLf & vbLf)))
        Return sFile
    End Function

    ''' <summary>Chooses this folder in the program's folder dialog and lists its PBN files.</summary>
    Public Sub List(driver As FormDriver, Optional sScope As String = "RB_all")
        driver.Click("cmdStartFolder", sChooseFolder:=Root)
        driver.Click(sScope)
        driver.Click("cmdSearchForPBN")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Root, True)
    End Sub
End Class
