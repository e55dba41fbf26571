' Loads a decompressed save as JSON, shows each faction's resources and its hate toward other
' factions in named text boxes, and writes edited box values back into the JSON before saving.
' ProcessPlayers must run before ProcessResources and BuildNewSave, because both turn faction ids
' into player names through players, and those names build the control names. The faction at
' position n in the TIFactionState array is shown on tab page n, so tab order must follow array
' order. parsejson and originaljson refer to one parsed tree, not two copies.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Decompress must run first, since the text is read from DecompressFile; JObject.Parse
        ' throws on text that is not valid JSON, so the form then gets no data.
        loadedSave.Decompress()
        Dim rawjson As String = My.Computer.FileSystem.ReadAllText(loadedSave.DecompressFile)
        parsejson = JObject.Parse(rawjson)
        ' This assigns the same JObject reference, so originaljson sees every later change made
        ' through parsejson.
        originaljson = parsejson
        ProcessPlayers()
        ProcessResources()
        Form1.Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Discards the current save's working files and starts a fresh TESave before handing
        ' control back to Form1.
        loadedSave.Cleanup()
        loadedSave = New TESave
        Form1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Example: with index 2 the built path reads
    ''' gamestates[...][2]['Value']['resources']['Money']; if that faction's Key value is 3 and
    ''' players maps 3 to "Alpha", the number goes to the box "Alpha_Money" inside
    ''' "Alpha_ResGroupBox" on tab page 2.
    ''' </summary>
    Private Sub ProcessResources()
        Dim index As Integer = 0
        Dim parent As List(Of JToken) = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState']").ToList
        ' The loop only counts entries; each value is read again by a path built from index, so
        ' index must stay in step with the loop.
        For Each child In parent
            Dim playerid As Integer = Convert.ToInt32(CStr(parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Key']['value']")))
            Dim playername As String = players.Item(playerid)
            Dim playerMoney = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Money']")
            Dim playerInfluence = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Influence']")
            Dim playerOperations = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Operations']")
            Dim playerBoost = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Boost']")
            Dim playerWater = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Water']")
            Dim playerVolatiles = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Volatiles']")
            Dim playerMetals = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Metals']")
            Dim playerNobleMetals = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['NobleMetals']")
            Dim playerFissiles = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Fissiles']")
            Dim playerAntimatter = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Antimatter']")
            Dim playerExotics = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']['Exotics']")

            ' Controls(name) returns Nothing when no control has that name, so a missing group box
            ' or box throws NullReferenceException here. The JSON name Metals feeds the box ending
            ' in _BaseMetals.
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Money").Text = playerMoney
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Influence").Text = playerInfluence
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Operations").Text = playerOperations
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Boost").Text = playerBoost
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Water").Text = playerWater
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Volatiles").Text = playerVolatiles
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_BaseMetals").Text = playerMetals
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_NobleMetals").Text = playerNobleMetals
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Fissiles").Text = playerFissiles
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Antimatter").Text = playerAntimatter
            TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Exotics").Text = playerExotics
            ' index2 walks factionHate in the same order as parent2, so the path [index2]
            ' addresses the entry of the current pass.
            Dim index2 As Integer = 0
            Dim parent2 As List(Of JToken) = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate']").ToList
            For Each child2 In parent2
                Dim playerfactionHateTarget As String = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate'][" & index2 & "]['Key']['value']")
                Dim playerfactionHateValue As String = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate'][" & index2 & "]['Value']")

                Dim playerfactionhateid As Integer = Convert.ToInt32(playerfactionHateTarget)
                ' The value is parsed in the invariant culture but assigned to Text as a Double,
                ' which VB converts in the current culture; for example 1.5 shows as "1,5" under a
                ' culture with a decimal comma. BuildNewSave reads it back in the current culture,
                ' so both sides match.
                Dim playerfactionHateNumber As Double = Convert.ToDouble(playerfactionHateValue, CultureInfo.InvariantCulture)

                Dim targetfaction = players.Item(playerfactionhateid)
                ' Example: if faction "Alpha" has a hate entry keyed 5 and players maps 5 to
                ' "Beta", the value lands in "Alpha_BetaHate" inside "Alpha_HateGroupBox".
                TabControl1.TabPages(index).Controls(playername & "_HateGroupBox").Controls(playername & "_" & targetfaction & "Hate").Text = playerfactionHateNumber
                index2 += 1
            Next
            index += 1
        Next
    End Sub
    ''' <summary>
    ''' Builds the faction id to player name map from TIPlayerState; each player's faction value
    ''' becomes the key that the resource and save code look up.
    ''' </summary>
    Private Sub ProcessPlayers()
        Dim index As Integer = 0
        Dim parent As List(Of JToken) = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIPlayerState']").ToList
        For Each child In parent
            Dim playerId As Integer = Convert.ToInt32(CStr(parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIPlayerState'][" & index & "]['Value']['faction']['value']")))
            Dim playerName As String = parsejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIPlayerState'][" & index & "]['Value']['name']")
            players.Add(playerId, playerName)
            index += 1
        Next
    End Sub
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user discards the working files and returns to Form1; closes
        ' for other reasons, such as a Windows shutdown, skip this step.
        If e.CloseReason = CloseReason.UserClosing Then
            loadedSave.Cleanup()
            loadedSave = New TESave
            Me.Hide()
            Form1.Show()
        End If
    End Sub


    ''' <summary>
    ''' Runs ProcessResources in reverse: finds each faction's boxes by the same names, writes their
    ''' numbers into the JSON tree in place, and then stores the tree back on loadedSave.
    ''' </summary>
    Private Sub BuildNewSave()
        updatejson = loadedSave.parsejson
        Dim index As Integer = 0
        Dim parent As List(Of JToken) = updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState']").ToList
        For Each child In parent
            Dim playerid As Integer = Convert.ToInt32(CStr(updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Key']['value']")))
            Dim playername As String = players.Item(playerid)
            ' The resource boxes show the save's numbers as the save writes them, with a dot for the
            ' decimal point, so they are read back in the invariant culture.
            Dim playerMoney = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Money").Text, CultureInfo.InvariantCulture)
            Dim playerInfluence = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Influence").Text, CultureInfo.InvariantCulture)
            Dim playerOperations = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Operations").Text, CultureInfo.InvariantCulture)
            Dim playerBoost = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Boost").Text, CultureInfo.InvariantCulture)
            Dim playerWater = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Water").Text, CultureInfo.InvariantCulture)
            Dim playerVolatiles = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Volatiles").Text, CultureInfo.InvariantCulture)
            Dim playerMetals = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_BaseMetals").Text, CultureInfo.InvariantCulture)
            Dim playerNobleMetals = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_NobleMetals").Text, CultureInfo.InvariantCulture)
            Dim playerFissiles = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Fissiles").Text, CultureInfo.InvariantCulture)
            Dim playerAntimatter = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Antimatter").Text, CultureInfo.InvariantCulture)
            Dim playerExotics = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_ResGroupBox").Controls(playername & "_Exotics").Text, CultureInfo.InvariantCulture)
            Dim parent2 As List(Of JToken) = updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['resources']").ToList
            ' The children of the resources object are its JProperty entries; setting Value swaps
            ' in a new JValue built from the Double. Properties with no matching Case keep their
            ' old values.
            For Each child2 As JProperty In parent2
                Select Case child2.Name
                    Case "Money"
                        child2.Value = playerMoney
                    Case "Influence"
                        child2.Value = playerInfluence
                    Case "Operations"
                        child2.Value = playerOperations
                    Case "Boost"
                        child2.Value = playerBoost
                    Case "Volatiles"
                        child2.Value = playerVolatiles
                    Case "Metals"
                        child2.Value = playerMetals
                    Case "NobleMetals"
                        child2.Value = playerNobleMetals
                    Case "Fissiles"
                        child2.Value = playerFissiles
                    Case "Antimatter"
                        child2.Value = playerAntimatter
                    Case "Exotics"
                        child2.Value = playerExotics
                    Case "Water"
                        child2.Value = playerWater
                End Select
            Next
            Dim index2 As Integer = 0
            Dim parent3 As List(Of JToken) = updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate']").ToList
            For Each child3 In parent3
                Dim playerfactionHateTarget As String = updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate'][" & index2 & "]['Key']['value']")
                ' The token itself is kept, not its text, so that Replace can swap the new number
                ' into its parent entry.
                Dim playerfactionHateReplace As JToken = updatejson.SelectToken("gamestates['PavonisInteractive.TerraInvicta.TIFactionState'][" & index & "]['Value']['factionHate'][" & index2 & "]['Value']")
                Dim playerfactionhateid As Integer = Convert.ToInt32(playerfactionHateTarget)
                Dim targetfaction = players.Item(playerfactionhateid)
                ' Unlike the resource boxes, this parse uses the current culture, matching how
                ' ProcessResources wrote the hate values into these boxes.
                Dim newfactionhateValue As Double = Convert.ToDouble(TabControl1.TabPages(index).Controls(playername & "_HateGroupBox").Controls(playername & "_" & targetfaction & "Hate").Text)
                playerfactionHateReplace.Replace(newfactionhateValue)
                index2 += 1
            Next
            index += 1
        Next
        loadedSave.parsejson = updatejson
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The backup, if checked, is taken before Save writes over the save.
        If BackupSave.Checked = True Then
            loadedSave.PerformBackup()
        End If
        ' Resets the save's tree to originaljson, the tree parsed on load, so that BuildNewSave
        ' writes the box values into it before Save stores the result.
        loadedSave.parsejson = originaljson
        BuildNewSave()
        loadedSave.Save()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        ' The folder comes from DecompressFile read through the TESave type, not through
        ' loadedSave, and Explorer opens there.
        Dim dir As String = Path.GetDirectoryName(TESave.DecompressFile)
        Process.Start("explorer.exe", dir)
    End Sub
End Class
