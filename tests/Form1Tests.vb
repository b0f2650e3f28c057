<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test runs Form1 as the program does, in a fresh copy of the stand-in game folder made the
' current directory. Message boxes are closed as soon as they show, and their captions noted.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Kept so Dispose can return to the runner's starting directory before deleting the copied
    ''' game folder, which is the current directory during the test.
    ''' </summary>
    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' A new random folder under the temp path for each test class instance, so every test starts
    ''' from an untouched copy.
    ''' </summary>
    Private ReadOnly game As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly lua As String = Path.Combine(game, "bindata", "lua", "game.lua")
    Private ReadOnly original As String
    Private ReadOnly captions As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it can act while Form1 or a dialog runs its
    ''' message loop; it ticks every 100 ms.
    ''' </summary>
    Private WithEvents closer As New Timer With {.Interval = 100}
    Private form As Form1

    Public Sub New()
        Dim stubs As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries' folder, one parent at a time, until a folder holding
        ' stubs\game is found.
        Do Until Directory.Exists(Path.Combine(stubs, "stubs", "game"))
            stubs = Path.GetDirectoryName(stubs.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        stubs = Path.Combine(stubs, "stubs", "game")
        For Each file As String In Directory.GetFiles(stubs, "*", SearchOption.AllDirectories)
            ' The substring keeps the path below stubs\game with its leading separator, so
            ' ...\stubs\game\bindata\lua\game.lua is copied to game & "\bindata\lua\game.lua".
            Dim copy As String = game & file.Substring(stubs.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            System.IO.File.Copy(file, copy)
        Next
        ' Read before any test touches the file; every expected text is derived from it.
        original = System.IO.File.ReadAllText(lua)
        ' Form1 and the Demigod stub resolve their relative paths against this directory.
        Directory.SetCurrentDirectory(game)
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        If form IsNot Nothing Then form.Dispose()
        ' Leaves the folder first so it is no longer the current directory when it is deleted.
        Directory.SetCurrentDirectory(home)
        Directory.Delete(game, True)
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' The open forms are copied to a list first because closing a form removes it from
        ' Application.OpenForms during the loop.
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not TypeOf box Is Form1 Then
                captions.Add(box.Text)
                box.Close()
            End If
        Next
    End Sub

    Private Sub Open()
        form = New Form1()
        form.Show()
    End Sub

    ' Raises a control's event as the user's action does, through its protected On... method.
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' Looks up the protected instance method by name and calls it with the given arguments; a
        ' misspelt name makes GetMethod return Nothing.
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Sub Slide(bar As TrackBar, value As Integer)
        ' Setting Value raises only ValueChanged, so OnScroll is called next to run the handler
        ' that a user's drag would run.
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

    ' Opens Form1, moves TrackBar2 to 2.3, types 11000 into the last level box and saves.
    Private Function SaveChange() As String
        Open()
        Slide(form.TrackBar2, 23)
        form.TextBox20.Text = "11000"
        form.Button1.PerformClick()
        ' A slider value of 23 is written as 2.3; if either searched text is not in the original,
        ' Replace leaves it as it was.
        Return original.Replace("HeroKillPerLevel = 1.5,", "HeroKillPerLevel = 2.3,").Replace("{ Amount = 10450 },", "{ Amount = 11000 },")
    End Function

    Private Function GameStarted() As Boolean
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' The game runs as a separate process, so the check is repeated every 100 ms for up to 30
        ' seconds before giving up.
        Do Until System.IO.File.Exists("started.log") OrElse waited.ElapsedMilliseconds > 30000
            Threading.Thread.Sleep(100)
        Loop
        Return System.IO.File.Exists("started.log")
    End Function

    <Fact>
    Public Sub LoadFillsSlidersLabelsAndLevelBoxes()
        Open()
        ' The sliders' factors show in the pairs here: 15 shows as 1.5 (factor 10), and 50 shows
        ' as 0.005 (factor 10000).
        Assert.Equal(15, form.TrackBar2.Value)
        Assert.Equal("1.5", form.Label3.Text)
        Assert.Equal(50, form.TrackBar39.Value)
        Assert.Equal("0.005", form.Label77.Text)
        Assert.Equal(45, form.TrackBar54.Value)
        Assert.Equal("0", form.TextBox1.Text)
        Assert.Equal("10450", form.TextBox20.Text)
        Assert.Empty(captions)
    End Sub

    <Fact>
    Public Sub LoadWithoutGameLuaTellsAndCloses()
        System.IO.File.Delete(lua)
        Open()
        ' Compares the captions in order, so the check fails if a second form was closed as well.
        Assert.Equal({"出错"}, captions)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub SliderShowsItsValueOverItsFactor()
        Open()
        Slide(form.TrackBar2, 23)
        Assert.Equal("2.3", form.Label3.Text)
        Slide(form.TrackBar30, 75)
        Assert.Equal("0.75", form.Label59.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesShownValuesInPlaceAndKeepsTheOriginal()
        Dim expected As String = SaveChange()
        Assert.Equal({"保存设置"}, captions)
        Assert.Equal(expected, System.IO.File.ReadAllText(lua))
        ' The backup must hold the file as it was before the first save.
        Assert.Equal(original, System.IO.File.ReadAllText(lua & ".bak"))

        form.Dispose()
        Open()
        ' The reopened form reads its values back from the saved file.
        Assert.Equal(23, form.TrackBar2.Value)
        Assert.Equal("11000", form.TextBox20.Text)
        ' Saving again must keep the backup from the first save instead of replacing it with the
        ' changed file.
        form.Button1.PerformClick()
        Assert.Equal(expected, System.IO.File.ReadAllText(lua))
        Assert.Equal(original, System.IO.File.ReadAllText(lua & ".bak"))
    End Sub

    <Fact>
    Public Sub SaveWithNoChangeLeavesTheFileAsItWas()
        Open()
        form.Button1.PerformClick()
        Assert.Equal(original, System.IO.File.ReadAllText(lua))
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheOriginalFileAndValues()
        SaveChange()
        form.Button2.PerformClick()
        Assert.Equal(original, System.IO.File.ReadAllText(lua))
        ' Restoring also reloads the form, so the controls show the original values again.
        Assert.Equal(15, form.TrackBar2.Value)
        Assert.Equal("1.5", form.Label3.Text)
        Assert.Equal("10450", form.TextBox20.Text)
    End Sub

    <Fact>
    Public Sub RestoreWithoutBackupChangesNothing()
        Open()
        form.Button2.PerformClick()
        Assert.Equal({"还原默认"}, captions)
        Assert.Equal(original, System.IO.File.ReadAllText(lua))
    End Sub

    <Fact>
    Public Sub StartGameAloneKeepsTheSavedRules()
        Dim expected As String = SaveChange()
        form.Button6.PerformClick()
        Assert.True(GameStarted())
        Assert.Equal(expected, System.IO.File.ReadAllText(lua))
    End Sub

    <Fact>
    Public Sub StartGameOnlineRestoresTheDefaultRulesFirst()
        SaveChange()
        ' Selecting this radio button makes the start button put the original rules back before
        ' launching.
        form.RadioButton2.Checked = True
        form.Button6.PerformClick()
        Assert.True(GameStarted())
        Assert.Equal(original, System.IO.File.ReadAllText(lua))
    End Sub

    <Fact>
    Public Sub StartGameWithoutTheExecutableStartsNothing()
        ' Without bin\Demigod.exe the start button must show one dialog and launch nothing.
        System.IO.File.Delete(Path.Combine(game, "bin", "Demigod.exe"))
        Open()
        form.Button6.PerformClick()
        Assert.Equal({"出错"}, captions)
        Assert.False(System.IO.File.Exists("started.log"))
    End Sub

    <Fact>
    Public Sub ModeLinkExplainsTheModes()
        Open()
        ' Passes the label's first link, as a click on it would.
        Raise(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
        Assert.Equal({"说明"}, captions)
    End Sub

    <Fact>
    Public Sub HelpShowsHowToUseTheProgram()
        Open()
        form.Button4.PerformClick()
        Assert.Equal({"使用帮助"}, captions)
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        Open()
        form.Button5.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
