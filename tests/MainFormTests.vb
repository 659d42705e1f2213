' Drives the real MainForm under the test host's HOME (MyDocuments under Mono); the runner hands
' HOME in with "dotnet test -e HOME=DIR". The tests share that folder, so they stay in one class.
Public Class MainFormTests
    Implements IDisposable

    ' The 21 keys in the order of MainForm's WSList; each key's textbox is named "tb" + key.
    Shared ReadOnly Keys As String() = ("DecalsHideDistance DynamicDecalsHideDistance DimmerHideDistance StripeHideDistance SwarmHideDistance DecalsSpawnDistanceCutoff DecalsChance MaxVisibilityDepth FoliageDistanceScale GrassDistanceScale GrassGenerationEfficiency CascadeShadowFadeTreshold CascadeShadowDistanceScale0 CascadeShadowDistanceScale1 CascadeShadowDistanceScale2 MaxTerrainShadowAtlasCount FoliageShadowDistanceScale TextureMemoryBudget TextureStreamingCharacterDistanceLimitSq TextureStreamingHeadsDistanceLimitSq TextureStreamingDistanceLimitSq").Split(" "c)
    Shared ReadOnly Sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "user.settings")
    Shared ReadOnly GameDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "The Witcher 3")
    Dim form As Witcher3Tweaks.MainForm

    ' Lays out "The Witcher 3" (holding text, by default the sample's, in subFolder, or nothing;
    ' and a backup copy in "backup" if given) and opens the form, which runs MainForm_Load.
    Function Start(Optional withFile As Boolean = True, Optional subFolder As String = "", Optional text As String = Nothing, Optional backup As String = Nothing) As String
        form?.Close()
        If Directory.Exists(GameDir) Then
            For Each f In Directory.GetFiles(GameDir, "*", SearchOption.AllDirectories)
                File.SetAttributes(f, FileAttributes.Normal)
            Next
            Directory.Delete(GameDir, True)
        End If
        Dim target = Path.Combine(GameDir, subFolder, "user.settings")
        If withFile Then
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.WriteAllText(target, If(text, File.ReadAllText(Sample)))
        End If
        If backup IsNot Nothing Then
            Directory.CreateDirectory(Path.Combine(GameDir, "backup"))
            File.WriteAllText(Path.Combine(GameDir, "backup", "user.settings"), backup)
        End If
        form = New Witcher3Tweaks.MainForm()
        Answer(AddressOf form.Show)
        Return target
    End Function

    Function Box(key As String) As TextBox
        Return CType(form.Controls.Find("tb" & key, True)(0), TextBox)
    End Function

    Function Values() As String
        Return String.Join(" ", Keys.Select(Function(k) Box(k).Text))
    End Function

    ' Runs action and returns the text of the message box it shows, closing it, or Nothing when
    ' none comes up. The timer ticks inside the message box's modal loop.
    Function Answer(action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot form Then
                        ' Mono's message box paints its text itself and keeps it in this field.
                        message = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return message
    End Function

    ' Clicks a button or menu item; returns what Answer does.
    Function Click(name As String) As String
        Return Answer(
            Sub()
                If name.EndsWith("ToolStripMenuItem") Then
                    CType(form.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems(name).PerformClick()
                Else
                    CType(form.Controls.Find(name, True)(0), Button).PerformClick()
                End If
            End Sub)
    End Function

    Function Output() As String
        Return form.Controls.Find("TextBox1", True)(0).Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    <Fact>
    Public Sub LoadShowsTheValuesOfAFileInASubfolder()
        Start(subFolder:="profile")
        Dim lines = File.ReadAllLines(Sample)
        Dim sampleValues = String.Join(" ", Keys.Select(Function(k) lines.First(Function(l) l.StartsWith(k & "=")).Substring(k.Length + 1)))
        Assert.Equal(sampleValues, Values())
        ' A backup copy in a subfolder: the file in the game folder itself is read.
        Start(backup:=File.ReadAllText(Sample).Replace("DecalsHideDistance=40", "DecalsHideDistance=41"))
        Assert.Equal(sampleValues, Values())
    End Sub

    <Fact>
    Public Sub PresetsFillEveryTextbox()
        Start()
        Assert.Null(Click("DefaultToolStripMenuItem"))
        Assert.Equal("15 20 60 60 200 10 1 4 0.8 0.5 0.075 2 1 1 1 2 8 200 225 100 40000", Values())
        Click("UltraToolStripMenuItem")
        Assert.Equal("80 20 60 60 200 10 10 24 1 1 0.075 1 1 1 1.5 4 54 800 225 100 40000", Values())
    End Sub

    <Fact>
    Public Sub OutputWritesEachValueIntoItsLineAndKeepsTheRest()
        Start()
        Box("DecalsHideDistance").Text = "99"
        Box("CascadeShadowDistanceScale1").Text = "2.5"
        Box("TextureStreamingDistanceLimitSq").Text = "60000"
        Assert.Null(Click("btnOutput"))
        Dim before = File.ReadAllLines(Sample)
        Dim after = Output().Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(before.Length + 1, after.Length)
        For n = 0 To before.Length - 1
            Dim line = before(n)
            Dim key = Keys.FirstOrDefault(Function(k) line.StartsWith(k & "="))
            Assert.Equal(If(key Is Nothing, line, key & "=" & Box(key).Text), after(n))
        Next
        ' DynamicDecalsHideDistance, whose name holds DecalsHideDistance's, comes first, and
        ' GrassDistanceScale is missing: its textbox stays blank and the text keeps no such line.
        Dim text = File.ReadAllText(Sample).Replace("DecalsHideDistance=40" & vbCrLf & "DynamicDecalsHideDistance=30", "DynamicDecalsHideDistance=30" & vbCrLf & "DecalsHideDistance=40").Replace("GrassDistanceScale=0.7" & vbCrLf, "")
        Start(text:=text)
        Assert.Equal("40 30 ", Box("DecalsHideDistance").Text & " " & Box("DynamicDecalsHideDistance").Text & " " & Box("GrassDistanceScale").Text)
        Box("DecalsHideDistance").Text = "99"
        Click("btnOutput")
        Assert.Equal(text.Replace("DecalsHideDistance=40", "DecalsHideDistance=99"), Output())
    End Sub

    <Fact>
    Public Sub SaveWritesTheOutputAndLeavesTheFileReadOnly()
        Dim target = Start()
        Click("btnOutput")
        Assert.Null(Click("btnSave"))
        Assert.Equal(Output(), File.ReadAllText(target))
        Assert.True(New FileInfo(target).IsReadOnly)
    End Sub

    <Fact>
    Public Sub WithoutTheGameFolderTextboxesStayBlankAndButtonsSayNotFound()
        Start(withFile:=False)
        Assert.True(Keys.All(Function(k) Box(k).Text = ""))
        Assert.Equal("user.settings not found.", Click("btnOutput"))
        Assert.Equal("user.settings not found.", Click("btnSave"))
    End Sub

    <Fact>
    Public Sub SaveBeforeOutputAsksForOutputAndLeavesTheFile()
        Dim target = Start()
        Assert.Equal("Textbox is empty. Click Output button first.", Click("btnSave"))
        Assert.Equal(File.ReadAllText(Sample), File.ReadAllText(target))
        Assert.False(New FileInfo(target).IsReadOnly)
    End Sub
End Class
