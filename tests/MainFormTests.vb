''' <summary>
''' Drives the main form as a user would, by showing it, setting the path box, clicking Apply and
''' raising grid clicks, then checks the grid and the registry through the SoundEvents helpers
''' instead of the wrapper. Each test starts with systemasterisk set to asterisk.wav, mailbeep set
''' to an empty file, and no played.raw, which the play tests poll as the record of played samples.
''' Grid events are raised by invoking the grid's protected On methods through reflection.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh form, disposed in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly form As New frmMainForm()
    Private ReadOnly played As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "played.raw")

    Public Sub New()
        SetEvent("systemasterisk", Wav("asterisk.wav"))
        SetEvent("mailbeep", "")
        ' Deleting it lets AssertPlayed and the nothing-played test tell a new playback from an
        ' earlier test's.
        File.Delete(played)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' Only the no-current-key test adds this event; the False argument makes removal a no-op
        ' when it is absent.
        RemoveEvent("nocurrent")
    End Sub

    Private Function GridEvents() As Dictionary(Of String, String)
        ' Column 0 holds the event name and column 1 its file; ToDictionary throws if two rows
        ' share a name.
        Return form.RegSoundDataGridView.Rows.Cast(Of DataGridViewRow)().ToDictionary(
            Function(row) CStr(row.Cells(0).Value), Function(row) CStr(row.Cells(1).Value))
    End Function

    ' Raises the grid's CellContentClick as a click on that cell's content does.
    Private Sub ClickCell(ByVal column As Integer, ByVal soundName As String)
        Dim row As Integer = form.RegSoundDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = soundName).Index
        RaiseGridEvent("OnCellContentClick", New DataGridViewCellEventArgs(column, row))
    End Sub

    Private Sub RaiseGridEvent(ByVal method As String, ByVal e As EventArgs)
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.RegSoundDataGridView, {e})
    End Sub

    Private Sub AssertPlayed(ByVal wavFile As String)
        Dim deadline As Date = Date.Now.AddSeconds(10)
        ' Playback is not awaited, so this polls every 100 ms for up to 10 seconds until the file
        ' holds data; past the deadline ReadAllBytes throws if it is still missing.
        While Not (File.Exists(played) AndAlso New FileInfo(played).Length > 0) AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Dim samples As Byte() = File.ReadAllBytes(played)
        ' The stand-in's WAVs have a 44-byte header before their samples.
        Dim expected As Byte() = File.ReadAllBytes(wavFile).Skip(44).ToArray()
        Assert.NotEmpty(samples)
        ' Only the prefix written so far is compared, so a partly written file still passes when
        ' its bytes match.
        Assert.Equal(expected.Take(samples.Length), samples)
    End Sub

    <Fact>
    Public Sub StartListsEveryEventWithItsFile()
        form.Show()

        Assert.Equal(AllEvents(), GridEvents())
    End Sub

    <Fact>
    Public Sub ApplyChangesSetsEveryEventToThePathAndShowsIt()
        form.Show()
        form.txtSoundPath.Text = Wav("exclamation.wav")

        form.btnApplyChanges.PerformClick()

        Assert.All(AllEvents().Values, Sub(file) Assert.Equal(Wav("exclamation.wav"), file))
        Assert.Equal(AllEvents(), GridEvents())
    End Sub

    <Fact>
    Public Sub AnEventWithNoCurrentKeyIsListedWithNoFileAndApplySetsIt()
        AddEventWithNoFile("nocurrent", False)
        form.Show()

        ' An event whose .current key is missing is still listed, with an empty file, rather than
        ' skipped.
        Assert.Equal("", GridEvents()("nocurrent"))
        form.txtSoundPath.Text = Wav("exclamation.wav")
        form.btnApplyChanges.PerformClick()

        ' Apply creates the missing .current key before writing the path.
        Assert.Equal(Wav("exclamation.wav"), EventFile("nocurrent"))
    End Sub

    <Fact>
    Public Sub ApplyChangesWithAnEmptyPathChangesNothing()
        form.Show()
        ' The path box is left as the form opens it, empty.
        Dim before As Dictionary(Of String, String) = AllEvents()

        form.btnApplyChanges.PerformClick()

        Assert.Equal(before, AllEvents())
    End Sub

    <Fact>
    Public Sub PlayCellPlaysThatRowsSound()
        form.Show()

        ClickCell(2, "systemasterisk")

        AssertPlayed(Wav("asterisk.wav"))
    End Sub

    <Fact>
    Public Sub PlayCellPlaysABareFileNameFromTheSystemMediaFolder()
        ' A random temp folder with a media subfolder replaces SystemRoot, which PlayRegistrySound
        ' expands to find bare file names; media.wav has no backslash, so it takes that route.
        Dim systemRoot As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(systemRoot, "media"))
        File.Copy(Wav("exclamation.wav"), Path.Combine(systemRoot, "media", "media.wav"))
        Environment.SetEnvironmentVariable("SystemRoot", systemRoot)
        SetEvent("systemasterisk", "media.wav")
        form.Show()

        ClickCell(2, "systemasterisk")

        AssertPlayed(Path.Combine(systemRoot, "media", "media.wav"))
        Directory.Delete(systemRoot, True)
    End Sub

    <Fact>
    Public Sub OtherCellsThePlayHeaderAndAnEmptyFilePlayNothing()
        form.Show()

        ClickCell(0, "systemasterisk")
        ClickCell(2, "mailbeep")
        ' A click on the Play header raises the header click; Windows also raises CellContentClick on
        ' row -1, which Mono's grid can't, so the form's handler takes that directly.
        RaiseGridEvent("OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
        GetType(frmMainForm).GetMethod("RegSoundDataGridView_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            form, {form.RegSoundDataGridView, New DataGridViewCellEventArgs(2, -1)})

        ' Because playback is not awaited, a one-second wait gives any wrongly started sound time
        ' to write played.raw.
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists(played))
    End Sub

End Class
