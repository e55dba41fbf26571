Imports System.IO.Compression
Imports TerraInvictaSE

' Each test opens a save that it writes, the way Form1 opens a save: a new TESave with the chosen
' file goes to a new Form2, which is shown.
Public Class EditorTests
    Implements IDisposable

    ' In the order of the tabs.
    Private Shared ReadOnly Factions As String() = {"ResistPlayer", "DestroyPlayer", "ExploitPlayer", "SubmitPlayer", "AppeasePlayer", "CooperatePlayer", "EscapePlayer", "AlienPlayer"}
    ' The save's resource keys, and the text boxes that show them.
    Private Shared ReadOnly Keys As String() = {"Money", "Influence", "Operations", "Boost", "Water", "Volatiles", "Metals", "NobleMetals", "Fissiles", "Antimatter", "Exotics"}
    ''' <summary>
    ''' Boxes lines up with Keys by position, and only the Metals entry differs, because the form
    ''' shows that save key in a text box ending in BaseMetals.
    ''' </summary>
    Private Shared ReadOnly Boxes As String() = {"Money", "Influence", "Operations", "Boost", "Water", "Volatiles", "BaseMetals", "NobleMetals", "Fissiles", "Antimatter", "Exotics"}

    ''' <summary>
    ''' Each test instance gets its own random temp folder, so saves, their .json copies and backups
    ''' never mix between tests; Dispose deletes it with everything inside.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the culture from before
    ''' the switch to de-DE, and Dispose can restore it.
    ''' </summary>
    Private ReadOnly oldCulture As CultureInfo = CultureInfo.CurrentCulture

    ' The tests run in a culture whose decimal separator is a comma, while the save's numbers are
    ' written with a dot.
    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Under de-DE, the tests show which numbers the form reads in the invariant culture
        ' (resources) and which round-trip in the current culture (hate).
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = oldCulture
        Directory.Delete(folder, True)
    End Sub

    ' Faction i has id 10 + i; its resource k is offset + 100 * (i + 1) + k + 0.25, its hate toward
    ' faction j is offset + 10 * i + j + 0.5. Players are listed in reverse, so that they are
    ' linked to factions by id and not by place.
    Private Function WriteSave(name As String, offset As Integer) As String
        Dim players As New JArray, states As New JArray
        ' Players are added from the last faction to the first, so player entry 0 is AlienPlayer;
        ' each player's own Key (500 + i) differs from its faction id, so only the faction field
        ' can link it.
        For i = Factions.Length - 1 To 0 Step -1
            players.Add(New JObject(New JProperty("Key", New JObject(New JProperty("value", 500 + i))),
                New JProperty("Value", New JObject(New JProperty("faction", New JObject(New JProperty("value", 10 + i))), New JProperty("name", Factions(i))))))
        Next
        For i = 0 To Factions.Length - 1
            ' Research has no text box, so the save test can check that BuildNewSave leaves
            ' unmatched resource entries as they were.
            Dim resources As New JObject(New JProperty("Research", 3))
            For k = 0 To Keys.Length - 1
                ' Example: offset 0, faction 5 (CooperatePlayer), k 0 (Money) gives 600.25; with
                ' offset 7000 it gives 7600.25, as the second-save test expects.
                resources.Add(Keys(k), offset + 100 * (i + 1) + k + 0.25)
            Next
            Dim hate As New JArray
            For j = 0 To Factions.Length - 1
                ' A faction has no hate toward itself, so each list has seven entries; for
                ' CooperatePlayer, entry 0 targets ResistPlayer (id 10).
                If j <> i Then hate.Add(New JObject(New JProperty("Key", New JObject(New JProperty("value", 10 + j))), New JProperty("Value", offset + 10 * i + j + 0.5)))
            Next
            states.Add(New JObject(New JProperty("Key", New JObject(New JProperty("value", 10 + i))),
                New JProperty("Value", New JObject(New JProperty("resources", resources), New JProperty("factionHate", hate)))))
        Next
        ' currentID lies outside gamestates, so a save must carry it through unchanged.
        Dim save As New JObject(New JProperty("currentID", 77), New JProperty("gamestates", New JObject(
            New JProperty("PavonisInteractive.TerraInvicta.TIPlayerState", players),
            New JProperty("PavonisInteractive.TerraInvicta.TIFactionState", states))))
        Dim file As String = Path.Combine(folder, name)
        ' The text is GZip-compressed, the form that TESave.Decompress reads.
        Using output As New GZipStream(IO.File.Create(file), CompressionMode.Compress), writer As New StreamWriter(output)
            writer.Write(save.ToString())
        End Using
        Return file
    End Function

    Private Shared Function ReadSave(file As String) As JObject
        ' Decompresses and parses the file the way TESave.Save wrote it.
        Using reader As New StreamReader(New GZipStream(IO.File.OpenRead(file), CompressionMode.Decompress))
            Return JObject.Parse(reader.ReadToEnd())
        End Using
    End Function

    Private Shared Function Open(file As String) As Form2
        Dim editor As New Form2
        editor.loadedSave = New TESave With {.SaveFile = file}
        ' Show raises Load, which decompresses the save, parses it and fills the tabs before Open
        ' returns.
        editor.Show()
        Return editor
    End Function

    Private Shared Function Box(editor As Form2, tab As Integer, name As String) As TextBox
        ' Find with True searches inside the group boxes; Single fails the test if a name is
        ' missing or appears twice.
        Return CType(editor.TabControl1.TabPages(tab).Controls.Find(name, True).Single(), TextBox)
    End Function

    Private Class StartedApplication
        Inherits Global.TerraInvictaSE.My.MyApplication
        ''' <summary>
        ''' Exposes the protected OnCreateMainForm, so the start form can be checked without running
        ''' the message loop.
        ''' </summary>
        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheMainMenu()
        Assert.Same(Global.TerraInvictaSE.My.MyProject.Forms.Form1, New StartedApplication().CreatedMainForm())
    End Sub

    <Fact>
    Public Sub OpenShowsEachFactionsValuesOnItsOwnTab()
        Dim editor = Open(WriteSave("a.gz", 0))
        For i = 0 To Factions.Length - 1
            For k = 0 To Keys.Length - 1
                ' The expected text is built in the invariant culture, so under de-DE the resource
                ' box must still show a dot.
                Assert.Equal((100 * (i + 1) + k + 0.25).ToString(CultureInfo.InvariantCulture), Box(editor, i, Factions(i) & "_" & Boxes(k)).Text)
            Next
            For j = 0 To Factions.Length - 1
                ' CStr uses the current culture, so hate boxes show a comma; for example
                ' ResistPlayer toward DestroyPlayer is 10 * 0 + 1 + 0.5, shown as "1,5".
                If j <> i Then Assert.Equal(CStr(10 * i + j + 0.5), Box(editor, i, Factions(i) & "_" & Factions(j) & "Hate").Text)
            Next
        Next
        Assert.False(Global.TerraInvictaSE.My.MyProject.Forms.Form1.Visible)
        editor.Close()
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub SaveFileWritesTheEditsAndKeepsABackupWhenTicked(backup As Boolean)
        Dim file As String = WriteSave("a.gz", 0)
        Dim before As Byte() = IO.File.ReadAllBytes(file)
        Dim editor = Open(file)
        editor.BackupSave.Checked = backup
        Box(editor, 4, "AppeasePlayer_Money").Text = "4242"
        Box(editor, 5, "CooperatePlayer_BaseMetals").Text = "4343"
        ' Tab 4 is AppeasePlayer and tab 5 CooperatePlayer; the hate text is made with CStr
        ' because BuildNewSave reads hate boxes in the current culture.
        Box(editor, 5, "CooperatePlayer_ResistPlayerHate").Text = CStr(12.75)
        ' Runs Button1_Click: the backup when ticked, then BuildNewSave, then TESave.Save.
        editor.Button1.PerformClick()

        Dim saved = ReadSave(file)
        Dim states = saved.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState']")
        Assert.Equal(4242.0, CDbl(states(4)("Value")("resources")("Money")))
        Assert.Equal(4343.0, CDbl(states(5)("Value")("resources")("Metals")))
        Assert.Equal(12.75, CDbl(states(5)("Value")("factionHate")(0)("Value")))
        ' The key still reads 10, so only the value of the hate entry was replaced.
        Assert.Equal(10, CInt(states(5)("Value")("factionHate")(0)("Key")("value")))
        ' An unedited faction keeps its values after passing through the boxes and back.
        Assert.Equal(100.25, CDbl(states(0)("Value")("resources")("Money")))
        Assert.Equal(1.5, CDbl(states(0)("Value")("factionHate")(0)("Value")))
        Assert.Equal(3, CInt(states(5)("Value")("resources")("Research")))
        Assert.Equal(77, CInt(saved("currentID")))
        Assert.Equal("AlienPlayer", CStr(saved.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIPlayerState'][0].Value.name")))

        ' Any file in the folder other than the save and its .json copy counts as a backup.
        Dim backups = Function() Directory.GetFiles(folder).Where(Function(f) f <> file AndAlso f <> TESave.DecompressFile).ToArray()
        If backup Then
            ' The backup is copied before the write, so it matches the save as first written.
            Assert.Equal(before, IO.File.ReadAllBytes(backups().Single()))
            ' A later backup replaces the earlier one.
            Dim firstSave As Byte() = IO.File.ReadAllBytes(file)
            editor.Button1.PerformClick()
            Assert.Equal(firstSave, IO.File.ReadAllBytes(backups().Single()))
        Else
            Assert.Empty(backups())
        End If
        editor.Close()
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ReturnToMainMenuAndClosingPutTheSaveAway(byButton As Boolean)
        Dim editor = Open(WriteSave("a.gz", 0))
        ' DecompressFile is Shared and is read before closing; it is the save path with ".json"
        ' added.
        Dim decompressed As String = TESave.DecompressFile
        Assert.True(IO.File.Exists(decompressed))
        ' Close called from code reports UserClosing, so both paths run Cleanup.
        If byButton Then editor.Button2.PerformClick() Else editor.Close()
        Assert.False(IO.File.Exists(decompressed))
        Assert.False(editor.Visible)
        Assert.True(Global.TerraInvictaSE.My.MyProject.Forms.Form1.Visible)

        Dim second = Open(WriteSave("b.gz", 7000))
        ' A second save opened in a new Form2 shows only its own values, so nothing from the first
        ' load remains.
        Assert.Equal("7600.25", Box(second, 5, "CooperatePlayer_Money").Text)
        second.Close()
    End Sub

    <Fact>
    Public Sub OpenSaveDirectoryStartsExplorerOnTheSavesFolder()
        ' An explorer.exe that records the folder it is given, first on PATH.
        Dim bin As String = Directory.CreateDirectory(Path.Combine(folder, "bin")).FullName
        Dim explorer As String = Path.Combine(bin, "explorer.exe")
        ' The stub is a shell script made runnable by chmod, so this test needs a Unix-like host
        ' where Process.Start finds explorer.exe through PATH.
        IO.File.WriteAllText(explorer, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & explorer & ".arg""" & vbLf)
        Process.Start("chmod", "+x " & explorer).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & Path.PathSeparator & oldPath)
        Try
            Dim editor = Open(WriteSave("a.gz", 0))
            editor.Button51.PerformClick()
            ' Process.Start does not wait for the stub, so this polls up to 50 times at 100 ms.
            For wait = 1 To 50
                If IO.File.Exists(explorer & ".arg") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' The .json copy lies beside the save, so its folder is the test folder.
            Assert.Equal(folder, IO.File.ReadAllText(explorer & ".arg").Trim())
            editor.Close()
        Finally
            ' PATH is restored even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub
End Class
