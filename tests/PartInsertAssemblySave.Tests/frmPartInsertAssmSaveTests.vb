' Drives the program's form as it runs: Load attaches through CreateObject("ValreVo.AutomationHook")
' to the Renvonix stand-in, whose root the tests open sessions in.
Public Class frmPartInsertAssmSaveTests
    Implements IDisposable

    Private Const SaveFolder As String = "C://"
    Private ReadOnly root As IADRoot = New Renvonix.AutomationHook().Root
    Private ReadOnly form As New PartInsertAssemblySave.frmPartInsertAssmSave()

    ''' <summary>
    ''' Showing the form first runs its Load handler, which attaches to the automation root, before
    ''' the button is clicked.
    ''' </summary>
    Private Sub Click(ByVal buttonName As String)
        form.Show()
        CType(form.Controls(buttonName), Button).PerformClick()
    End Sub

    Private Function Status() As String
        Return form.Controls("lblStatus").Text
    End Function

    Private Function Saved() As String()
        ' A missing folder yields an empty array, so Assert.Empty passes without an exception when
        ' nothing was saved.
        If Not Directory.Exists(SaveFolder) Then Return New String() {}
        Return Directory.GetFiles(SaveFolder).Select(Function(file) Path.GetFileName(file)).ToArray()
    End Function

    ''' <summary>
    ''' xUnit builds a fresh instance for each test and disposes it afterwards, so every test starts
    ''' with no sessions and no save folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' Item is indexed from one; the loop ends only once each Close removes its session from
        ' Sessions.
        While root.Sessions.Count > 0
            root.Sessions.Item(1).Close()
        End While
        If Directory.Exists(SaveFolder) Then Directory.Delete(SaveFolder, True)
    End Sub

    <Fact>
    Public Sub InsertsBlockWithHoleIntoTheOpenAssemblyAndSavesIt()
        root.CreateEmptyAssembly("Gearbox")

        Click("btnInsert")

        Assert.Equal("Assembly is saved successfully on C:\", Status())

        Assert.False(form.Controls("btnInsert").Enabled)
        Assert.Equal(
            "Assembly Gearbox" & vbLf &
            "Occurrence BlockWithHole" & vbLf &
            "  Transform 1 0 0 0 0 1 0 0 0 0 1 0 0 0 0 1" & vbLf &
            "  Part BlockWithHole" & vbLf &
            "  Sketch Sketch1 on XY-Plane" & vbLf &
            "    Rectangle -10 -10 10 10" & vbLf &
            "    Circle 0 0 5" & vbLf &
            "  Feature BlockWithHoleFeature11 ExtrudedBoss on Sketch1 depth 5 ADPartEndConditionBlind" & vbLf,
            File.ReadAllText(Path.Combine(SaveFolder, "Gearbox.txt")).Replace(vbCrLf, vbLf))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub AsksForAnAssemblyWhenNoneIsOpen(ByVal partOpen As Boolean)
        ' With partOpen True, a part is open but no assembly, so it must still be refused.
        If partOpen Then root.CreateEmptyPart("Bracket", False)

        Click("btnInsert")

        Assert.Equal("Please open any Assembly", Status())

        ' After a refusal the button stays enabled for another try, unlike the success case where
        ' it is disabled.
        Assert.True(form.Controls("btnInsert").Enabled)
        Assert.Empty(Saved())
    End Sub

    <Fact>
    Public Sub InsertsIntoTheFirstAssemblyOnly()
        root.CreateEmptyPart("Bracket", False)
        root.CreateEmptyAssembly("Gearbox")
        ' Only this handle is kept so the untouched second assembly can be saved later and shown
        ' to contain just its header line.
        Dim housing As IADSession = root.CreateEmptyAssembly("Housing")

        Click("btnInsert")

        Assert.Equal("Assembly is saved successfully on C:\", Status())

        Assert.Equal({"Gearbox.txt"}, Saved())
        housing.SaveAs(SaveFolder, "Housing")
        Assert.Equal("Assembly Housing", File.ReadAllText(Path.Combine(SaveFolder, "Housing.txt")).Trim())
    End Sub

    <Fact>
    Public Sub ShowsTheErrorWhenTheSaveFails()
        root.CreateEmptyAssembly("Gearbox")
        File.WriteAllText("C:", "") ' a file stands where the save folder belongs
        Try
            Click("btnInsert")
        Finally
            ' Deleting in Finally removes the blocking file even if the click throws, keeping
            ' later tests unaffected.
            File.Delete("C:")
        End Try

        ' Only the prefix is checked because the rest comes from the exception message.
        Assert.StartsWith("Failed: ", Status())
        Assert.True(form.Controls("btnInsert").Enabled)
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        Click("btnClose")

        ' Closing a shown non-modal form disposes it, so IsDisposed shows that btnClose closed the
        ' form.
        Assert.True(form.IsDisposed)
    End Sub
End Class
