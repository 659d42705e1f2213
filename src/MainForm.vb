' Edits graphics values in a settings file found under the user's Documents folder. At load, the
' first user.settings in that folder tree is read into memory, ReturnScope takes each key's value
' into its WSetting, and the value is shown in the matching text box. Output writes every text box
' back into the in-memory text with SaveScope and shows the result in TextBox1. Save then writes
' that text over the file, clearing and restoring its read-only flag. The Default and Ultra menu
' items only fill the boxes from presets, so a change reaches disk only through Output followed by
' Save.
Imports System.IO
Public Class MainForm
    ''' <summary>
    ''' Name searched for under sDir, and the name shown in the not-found messages.
    ''' </summary>
    Dim FileName As String = "user.settings"
    ''' <summary>
    ''' Root of the search; DirSearchFile also looks through every subfolder below it.
    ''' </summary>
    Dim sDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\The Witcher 3\"
    ''' <summary>
    ''' Stays empty until a file is found at load; Output and Save check it first and only show a
    ''' message while it is empty.
    ''' </summary>
    Dim FilePath As String = ""
    ''' <summary>
    ''' Whole text of the file: replaced by OpenFile, rewritten by each SaveScope call, and copied
    ''' to TextBox1 by Output.
    ''' </summary>
    Dim setFileData As String = ""
    ''' <summary>
    ''' Holds only the latest SaveScope result until it is copied into setFileData.
    ''' </summary>
    Dim setFileDataNew As String = ""
    ''' <summary>
    ''' Values end at this CRLF pair, so the settings file must use CRLF line endings for
    ''' ReturnScope and SaveScope to find a key's line and a value's end.
    ''' </summary>
    Dim newLine As String = vbNewLine
    ''' <summary>
    ''' One key of the file: FindString is the key with its trailing "=" and is used to find its
    ''' line, DefaultStore and UltraStore are the values the two preset menu items put in the boxes,
    ''' and Store holds the value read at load.
    ''' </summary>
    Public Class WSetting
        Public Sub New(ByVal newFindString As String, newDefaultStore As String, newUltraStore As String, ByVal newStore As String, newStoreList As List(Of String), newStoreDict As Dictionary(Of String, String))
            FindString = newFindString
            DefaultStore = newDefaultStore
            UltraStore = newUltraStore
            Store = newStore
            StoreList = newStoreList
            StoreDict = newStoreDict
        End Sub
        Public Property FindString As String
        Public Property DefaultStore As String
        Public Property UltraStore As String
        Public Property Store As String
        Public Property StoreList As List(Of String)
        Public Property StoreDict As Dictionary(Of String, String)
    End Class
    ''' <summary>
    ''' Each setting starts with an empty Store, which is filled only when a file is found at load.
    ''' </summary>
    Dim DecalsHideDistanceO As New WSetting("DecalsHideDistance=", "15", "80", "", New List(Of String), New Dictionary(Of String, String))
    Dim DynamicDecalsHideDistanceO As New WSetting("DynamicDecalsHideDistance=", "20", "20", "", New List(Of String), New Dictionary(Of String, String))
    Dim DimmerHideDistanceO As New WSetting("DimmerHideDistance=", "60", "60", "", New List(Of String), New Dictionary(Of String, String))
    Dim StripeHideDistanceO As New WSetting("StripeHideDistance=", "60", "60", "", New List(Of String), New Dictionary(Of String, String))
    Dim SwarmHideDistanceO As New WSetting("SwarmHideDistance=", "200", "200", "", New List(Of String), New Dictionary(Of String, String))
    Dim DecalsSpawnDistanceCutoffO As New WSetting("DecalsSpawnDistanceCutoff=", "10", "10", "", New List(Of String), New Dictionary(Of String, String))
    Dim DecalsChanceO As New WSetting("DecalsChance=", "1", "10", "", New List(Of String), New Dictionary(Of String, String))
    Dim MaxVisibilityDepthO As New WSetting("MaxVisibilityDepth=", "4", "24", "", New List(Of String), New Dictionary(Of String, String))
    Dim FoliageDistanceScaleO As New WSetting("FoliageDistanceScale=", "0.8", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim GrassDistanceScaleO As New WSetting("GrassDistanceScale=", "0.5", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim GrassGenerationEfficiencyO As New WSetting("GrassGenerationEfficiency=", "0.075", "0.075", "", New List(Of String), New Dictionary(Of String, String))
    Dim CascadeShadowFadeTresholdO As New WSetting("CascadeShadowFadeTreshold=", "2", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim CascadeShadowDistanceScale0O As New WSetting("CascadeShadowDistanceScale0=", "1", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim CascadeShadowDistanceScale1O As New WSetting("CascadeShadowDistanceScale1=", "1", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim CascadeShadowDistanceScale2O As New WSetting("CascadeShadowDistanceScale2=", "1", "1.5", "", New List(Of String), New Dictionary(Of String, String))
    Dim MaxTerrainShadowAtlasCountO As New WSetting("MaxTerrainShadowAtlasCount=", "2", "4", "", New List(Of String), New Dictionary(Of String, String))
    Dim FoliageShadowDistanceScaleO As New WSetting("FoliageShadowDistanceScale=", "8", "54", "", New List(Of String), New Dictionary(Of String, String))
    Dim TextureMemoryBudgetO As New WSetting("TextureMemoryBudget=", "200", "800", "", New List(Of String), New Dictionary(Of String, String))
    Dim TextureStreamingCharacterDistanceLimitSqO As New WSetting("TextureStreamingCharacterDistanceLimitSq=", "225", "225", "", New List(Of String), New Dictionary(Of String, String))
    Dim TextureStreamingHeadsDistanceLimitSqO As New WSetting("TextureStreamingHeadsDistanceLimitSq=", "100", "100", "", New List(Of String), New Dictionary(Of String, String))
    Dim TextureStreamingDistanceLimitSqO As New WSetting("TextureStreamingDistanceLimitSq=", "40000", "40000", "", New List(Of String), New Dictionary(Of String, String))
    ''' <summary>
    ''' The order here is the pairing rule: item n goes with the nth text box in each handler's own
    ''' list, so a new key needs its box at the same position in all four of those lists.
    ''' </summary>
    Dim WSList As New List(Of WSetting)({DecalsHideDistanceO, DynamicDecalsHideDistanceO, DimmerHideDistanceO, StripeHideDistanceO, SwarmHideDistanceO, DecalsSpawnDistanceCutoffO, DecalsChanceO, MaxVisibilityDepthO, FoliageDistanceScaleO, GrassDistanceScaleO, GrassGenerationEfficiencyO, CascadeShadowFadeTresholdO, CascadeShadowDistanceScale0O, CascadeShadowDistanceScale1O, CascadeShadowDistanceScale2O, MaxTerrainShadowAtlasCountO, FoliageShadowDistanceScaleO, TextureMemoryBudgetO, TextureStreamingCharacterDistanceLimitSqO, TextureStreamingHeadsDistanceLimitSqO, TextureStreamingDistanceLimitSqO})
    Public tbList As New List(Of TextBox)
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Local list in WSList order; the loop below pairs boxes and settings by this index.
        Dim tbList = New List(Of TextBox)(New TextBox() {tbDecalsHideDistance, tbDynamicDecalsHideDistance, tbDimmerHideDistance, tbStripeHideDistance, tbSwarmHideDistance, tbDecalsSpawnDistanceCutoff, tbDecalsChance, tbMaxVisibilityDepth, tbFoliageDistanceScale, tbGrassDistanceScale, tbGrassGenerationEfficiency, tbCascadeShadowFadeTreshold, tbCascadeShadowDistanceScale0, tbCascadeShadowDistanceScale1, tbCascadeShadowDistanceScale2, tbMaxTerrainShadowAtlasCount, tbFoliageShadowDistanceScale, tbTextureMemoryBudget, tbTextureStreamingCharacterDistanceLimitSq, tbTextureStreamingHeadsDistanceLimitSq, tbTextureStreamingDistanceLimitSq})
        ' When the folder is missing, FilePath stays empty and the form opens with blank boxes.
        If My.Computer.FileSystem.DirectoryExists(sDir) Then
            FilePath = DirSearchFile(sDir, FileName)
        End If
        If FilePath <> "" Then
            ' Must run before the reads below, since ReturnScope works on the setFileData it
            ' fills.
            OpenFile(FilePath)

            ' A key that the file lacks gives an empty Store and so an empty box; a key with no
            ' line break after it makes ReturnScope throw out of this handler.
            DecalsHideDistanceO.Store = ReturnScope(setFileData, DecalsHideDistanceO.FindString, newLine)
            DynamicDecalsHideDistanceO.Store = ReturnScope(setFileData, DynamicDecalsHideDistanceO.FindString, newLine)
            DimmerHideDistanceO.Store = ReturnScope(setFileData, DimmerHideDistanceO.FindString, newLine)
            StripeHideDistanceO.Store = ReturnScope(setFileData, StripeHideDistanceO.FindString, newLine)
            SwarmHideDistanceO.Store = ReturnScope(setFileData, SwarmHideDistanceO.FindString, newLine)
            DecalsSpawnDistanceCutoffO.Store = ReturnScope(setFileData, DecalsSpawnDistanceCutoffO.FindString, newLine)
            DecalsChanceO.Store = ReturnScope(setFileData, DecalsChanceO.FindString, newLine)
            MaxVisibilityDepthO.Store = ReturnScope(setFileData, MaxVisibilityDepthO.FindString, newLine)
            FoliageDistanceScaleO.Store = ReturnScope(setFileData, FoliageDistanceScaleO.FindString, newLine)
            GrassDistanceScaleO.Store = ReturnScope(setFileData, GrassDistanceScaleO.FindString, newLine)
            GrassGenerationEfficiencyO.Store = ReturnScope(setFileData, GrassGenerationEfficiencyO.FindString, newLine)
            CascadeShadowFadeTresholdO.Store = ReturnScope(setFileData, CascadeShadowFadeTresholdO.FindString, newLine)
            CascadeShadowDistanceScale0O.Store = ReturnScope(setFileData, CascadeShadowDistanceScale0O.FindString, newLine)
            CascadeShadowDistanceScale1O.Store = ReturnScope(setFileData, CascadeShadowDistanceScale1O.FindString, newLine)
            CascadeShadowDistanceScale2O.Store = ReturnScope(setFileData, CascadeShadowDistanceScale2O.FindString, newLine)
            MaxTerrainShadowAtlasCountO.Store = ReturnScope(setFileData, MaxTerrainShadowAtlasCountO.FindString, newLine)
            FoliageShadowDistanceScaleO.Store = ReturnScope(setFileData, FoliageShadowDistanceScaleO.FindString, newLine)
            TextureMemoryBudgetO.Store = ReturnScope(setFileData, TextureMemoryBudgetO.FindString, newLine)
            TextureStreamingCharacterDistanceLimitSqO.Store = ReturnScope(setFileData, TextureStreamingCharacterDistanceLimitSqO.FindString, newLine)
            TextureStreamingHeadsDistanceLimitSqO.Store = ReturnScope(setFileData, TextureStreamingHeadsDistanceLimitSqO.FindString, newLine)
            TextureStreamingDistanceLimitSqO.Store = ReturnScope(setFileData, TextureStreamingDistanceLimitSqO.FindString, newLine)

            ' Counts come from the text box list; WSList must be at least as long and in the same
            ' order.
            For n = 0 To tbList.Count - 1
                tbList(n).Text = WSList(n).Store

            Next

        End If

    End Sub

    Public Function ReturnScope(ByVal filedata As String, ByVal findstring1 As String, ByVal findstring2 As String)
        Dim savedata As String = ""
        ' Returns the text between findstring1 at the start of a line and the next findstring2
        ' after it. For example, if "DecalsHideDistance=" (19 characters) starts at index 100 and
        ' the next line break is at 121, the result is the 2 characters from 119, such as "15". It
        ' is empty if the key is absent, and throws if no line break follows it.
        ' A line break is put before the text and the key, so a key is found only where a line
        ' starts ("DecalsHideDistance=" not inside "DynamicDecalsHideDistance="); the index is the
        ' key's own in filedata.
        Dim keyIndex As Integer = (findstring2 + filedata).IndexOf(findstring2 + findstring1)
        If keyIndex = -1 Then Return savedata
        ' If a key starts more than one line, only the first one is read, since IndexOf returns
        ' the first match.
        savedata = filedata.Substring(keyIndex + findstring1.Length, filedata.IndexOf(findstring2, keyIndex) - (keyIndex + findstring1.Length))
        Return savedata
    End Function
    ''' <summary>
    ''' Clears the read-only flag on the file so that the StreamWriter in btnSave_Click can
    ''' overwrite it.
    ''' </summary>
    Public Function removereadonly(ByVal FilePath As String)
        Dim fi2 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)
        fi2.IsReadOnly = False
        fi2.Attributes = fi2.Attributes
    End Function
    ''' <summary>
    ''' Sets the read-only flag again after a save, so the file is left read-only each time Save
    ''' writes it.
    ''' </summary>
    Public Function addreadonly(ByVal FilePath As String)
        Dim fi2 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)
        fi2.IsReadOnly = True
        fi2.Attributes = fi2.Attributes
    End Function

    ''' <summary>
    ''' Replaces setFileData with the whole file text; when the file is missing, a message is shown
    ''' and setFileData keeps its old text.
    ''' </summary>
    Public Function OpenFile(ByVal FilePath As String)
        If CheckFileExists(FilePath) Then
            Dim streamFile As New StreamReader(FilePath)
            setFileData = streamFile.ReadToEnd
            streamFile.Close()
        Else
            MsgBox(FilePath & " file does not exist!")
        End If
    End Function
    Function CheckFileExists(ByVal FilePath As String)
        Dim retName As String = ""
        Dim CheckExist As Boolean = False
        ' Dir returns the name of a file matching the path, or an empty string when none matches,
        ' which is all this test goes by.
        retName = Dir(FilePath)
        If retName = "" Then
            CheckExist = False

        Else
            CheckExist = True
        End If
        Return CheckExist
    End Function
    ''' <summary>
    ''' Searches all subfolders and returns the first match, such as the file itself before a
    ''' backup copy in a subfolder. It is empty when none match.
    ''' </summary>
    Public Function DirSearchFile(ByVal sDir As String, FileName As String)
        Dim retval As String = ""
        ' GetFiles gathers matches across all subfolders before the loop keeps the first one.
        For Each f As String In My.Computer.FileSystem.GetFiles(sDir, FileIO.SearchOption.SearchAllSubDirectories, FileName)
            retval = f
            Exit For
        Next
        Return retval
    End Function
    ''' <summary>
    ''' Writes only what is in TextBox1, so edits typed there after Output are saved and box changes
    ''' made after Output are not.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If FilePath <> "" Then
            ' An empty TextBox1 means Output has not filled it, and writing it would blank the
            ' file.
            If TextBox1.Text <> "" Then
                ' Order matters: the flag is cleared before the file is opened for writing and set
                ' again only after it is closed.
                removereadonly(FilePath)
                ' This constructor overwrites the file rather than appending, so the file becomes
                ' exactly the text of TextBox1.
                Dim streamFile As New StreamWriter(FilePath)
                streamFile.Write(TextBox1.Text)
                streamFile.Close()
                addreadonly(FilePath)
            Else
                MsgBox("Textbox is empty. Click Output button first.")
            End If
        Else
            MsgBox(FileName & " not found.")
        End If
    End Sub
    ''' <summary>
    ''' Replaces the value on a key's line with the text of its box. It works by splitting the text
    ''' around the value and joining the parts again. The result is stored in setFileData, so each
    ''' call in the Output loop works on the text left by the previous one.
    ''' </summary>
    Public Function SaveScope(ByRef filedata As String, ws As WSetting, wstb As TextBox, ByVal findstring1 As String, ByVal findstring2 As String)
        ' The key is found at the start of a line, here as in ReturnScope, so reading and writing
        ' always hit the same line. A key that the text lacks leaves the text as it is.
        Dim keyIndex As Integer = (findstring2 + filedata).IndexOf(findstring2 + findstring1)
        If keyIndex = -1 Then Exit Function
        ' Everything before the key, including the line break that ends the previous line.
        Dim setData0 As String = filedata.Substring(0, keyIndex)
        ' Everything from the line break that ends the key's line, so the old value is dropped; a
        ' key with no line break after it makes IndexOf return -1 and Substring throw.
        Dim setData2 As String = filedata.Substring(filedata.IndexOf(findstring2, keyIndex))
        ' The box text goes in as typed, so a box holding a line break adds lines to the file.
        Dim newData As String = ws.FindString + wstb.Text
        ' For example, with "A\r\nDecalsHideDistance=15\r\nB" and a box holding "80", the parts
        ' are "A\r\n", "DecalsHideDistance=80" and "\r\nB", giving
        ' "A\r\nDecalsHideDistance=80\r\nB".
        setFileDataNew = setData0 + newData + setData2
        setFileData = setFileDataNew
    End Function
    ''' <summary>
    ''' Builds the new file text in memory and shows it for review; nothing is written to disk until
    ''' Save.
    ''' </summary>
    Private Sub btnOutput_Click(sender As Object, e As EventArgs) Handles btnOutput.Click
        If FilePath <> "" Then
            ' Same box order as WSList, which SaveScope relies on to pair each box with its key.
            Dim tbList = New List(Of TextBox)(New TextBox() {tbDecalsHideDistance, tbDynamicDecalsHideDistance, tbDimmerHideDistance, tbStripeHideDistance, tbSwarmHideDistance, tbDecalsSpawnDistanceCutoff, tbDecalsChance, tbMaxVisibilityDepth, tbFoliageDistanceScale, tbGrassDistanceScale, tbGrassGenerationEfficiency, tbCascadeShadowFadeTreshold, tbCascadeShadowDistanceScale0, tbCascadeShadowDistanceScale1, tbCascadeShadowDistanceScale2, tbMaxTerrainShadowAtlasCount, tbFoliageShadowDistanceScale, tbTextureMemoryBudget, tbTextureStreamingCharacterDistanceLimitSq, tbTextureStreamingHeadsDistanceLimitSq, tbTextureStreamingDistanceLimitSq})
            For n = 0 To tbList.Count - 1
                ' Keys that the file lacks are skipped by SaveScope, so the output keeps only
                ' lines the file already had.
                SaveScope(setFileData, WSList(n), tbList(n), WSList(n).FindString, newLine)
            Next
            ' Because setFileData itself was changed, pressing Output again replaces the same
            ' values again instead of adding lines.
            TextBox1.Text = setFileData
        Else
            MsgBox(FileName & " not found.")
        End If

    End Sub

    Private Sub DONATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DONATEToolStripMenuItem.Click
        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://tweaksite.example/buy-a-coffee/")
    End Sub

    Private Sub llFTT_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llFTT.LinkClicked
        ' Opens the address through the shell, the same way as the donate item.
        System.Diagnostics.Process.Start("https://videos.tweaksite.example/channel")
    End Sub

    ''' <summary>
    ''' Fills every box with the DefaultStore values by WSList index; the file changes only after
    ''' Output and then Save.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefaultToolStripMenuItem.Click
        Dim tbList = New List(Of TextBox)(New TextBox() {tbDecalsHideDistance, tbDynamicDecalsHideDistance, tbDimmerHideDistance, tbStripeHideDistance, tbSwarmHideDistance, tbDecalsSpawnDistanceCutoff, tbDecalsChance, tbMaxVisibilityDepth, tbFoliageDistanceScale, tbGrassDistanceScale, tbGrassGenerationEfficiency, tbCascadeShadowFadeTreshold, tbCascadeShadowDistanceScale0, tbCascadeShadowDistanceScale1, tbCascadeShadowDistanceScale2, tbMaxTerrainShadowAtlasCount, tbFoliageShadowDistanceScale, tbTextureMemoryBudget, tbTextureStreamingCharacterDistanceLimitSq, tbTextureStreamingHeadsDistanceLimitSq, tbTextureStreamingDistanceLimitSq})
        For n = 0 To tbList.Count - 1
            tbList(n).Text = WSList(n).DefaultStore
        Next

    End Sub

    ''' <summary>
    ''' Fills every box with the UltraStore values by WSList index; like the default preset, it
    ''' writes nothing by itself.
    ''' </summary>
    Private Sub UltraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UltraToolStripMenuItem.Click
        Dim tbList = New List(Of TextBox)(New TextBox() {tbDecalsHideDistance, tbDynamicDecalsHideDistance, tbDimmerHideDistance, tbStripeHideDistance, tbSwarmHideDistance, tbDecalsSpawnDistanceCutoff, tbDecalsChance, tbMaxVisibilityDepth, tbFoliageDistanceScale, tbGrassDistanceScale, tbGrassGenerationEfficiency, tbCascadeShadowFadeTreshold, tbCascadeShadowDistanceScale0, tbCascadeShadowDistanceScale1, tbCascadeShadowDistanceScale2, tbMaxTerrainShadowAtlasCount, tbFoliageShadowDistanceScale, tbTextureMemoryBudget, tbTextureStreamingCharacterDistanceLimitSq, tbTextureStreamingHeadsDistanceLimitSq, tbTextureStreamingDistanceLimitSq})
        For n = 0 To tbList.Count - 1
            tbList(n).Text = WSList(n).UltraStore
        Next

    End Sub
End Class
