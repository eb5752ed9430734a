Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New frmMainForm()
    Private ReadOnly played As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "played.raw")

    Public Sub New()
        SetEvent("systemasterisk", Wav("asterisk.wav"))
        SetEvent("mailbeep", "")
        File.Delete(played)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function GridEvents() As Dictionary(Of String, String)
        Return form.RegSoundDataGridView.Rows.Cast(Of DataGridViewRow)().ToDictionary(
            Function(row) CStr(row.Cells(0).Value), Function(row) CStr(row.Cells(1).Value))
    End Function

    ' Raises the grid's CellContentClick as a click on that cell's content does.
    Private Sub ClickCell(ByVal column As Integer, ByVal soundName As String)
        Dim row As Integer = form.RegSoundDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = soundName).Index
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            form.RegSoundDataGridView, {New DataGridViewCellEventArgs(column, row)})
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
    Public Sub ApplyChangesWithAnEmptyPathChangesNothing()
        form.Show()
        Dim before As Dictionary(Of String, String) = AllEvents()

        form.btnApplyChanges.PerformClick()

        Assert.Equal(before, AllEvents())
    End Sub

    <Fact>
    Public Sub PlayCellPlaysThatRowsSound()
        form.Show()

        ClickCell(2, "systemasterisk")

        Dim deadline As Date = Date.Now.AddSeconds(10)
        While Not (File.Exists(played) AndAlso New FileInfo(played).Length > 0) AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Dim samples As Byte() = File.ReadAllBytes(played)
        ' The stand-in's WAVs have a 44-byte header before their samples.
        Dim expected As Byte() = File.ReadAllBytes(Wav("asterisk.wav")).Skip(44).ToArray()
        Assert.NotEmpty(samples)
        Assert.Equal(expected.Take(samples.Length), samples)
    End Sub

    <Fact>
    Public Sub OtherCellsAndAnEmptyFilePlayNothing()
        form.Show()

        ClickCell(0, "systemasterisk")
        ClickCell(2, "mailbeep")

        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists(played))
    End Sub

End Class
