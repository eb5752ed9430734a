''' <summary>
''' Exercises RegistryWrapper's backup and restore round trip through a temporary XML file, checking
''' the registry directly with the SoundEvents helpers.
''' </summary>
Public Class RegistryWrapperTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file here; each test overwrites it and Dispose deletes it.
    ''' </summary>
    Private ReadOnly backupFile As String = Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(backupFile)
        RemoveEvent("nocurrent")
        RemoveEvent("novalue")
    End Sub

    <Fact>
    Public Sub BackupWritesEveryEventWithItsFile()
        SetEvent("systemasterisk", Wav("asterisk.wav"))
        Dim wrapper As New RegistryWrapper()

        wrapper.SaveSystemSound(wrapper.GetSystemSound(), backupFile)

        Dim saved As New RegSound.RegSoundDataTable()
        saved.ReadXml(backupFile)
        ' Reading the XML back separately and matching it to the whole registry shows the backup
        ' holds every event, not only the one just set.
        Assert.Equal(AllEvents(), saved.Cast(Of RegSound.RegSoundRow)().ToDictionary(Function(row) row.SoundName, Function(row) row.SoundFile))
    End Sub

    <Fact>
    Public Sub RestoreWritesBackTheNamedEventsAndLeavesTheOthers()
        SetEvent("systemasterisk", Wav("asterisk.wav"))
        SetEvent("systemexclamation", Wav("asterisk.wav"))
        Dim backup As New RegSound.RegSoundDataTable()
        ' The backup names only systemasterisk, so systemexclamation must keep asterisk.wav after
        ' the restore.
        backup.AddRegSoundRow("systemasterisk", Wav("exclamation.wav"))
        Dim wrapper As New RegistryWrapper()
        wrapper.SaveSystemSound(backup, backupFile)

        wrapper.RestoreSystemSound(backupFile)

        Assert.Equal(Wav("exclamation.wav"), EventFile("systemasterisk"))
        Assert.Equal(Wav("asterisk.wav"), EventFile("systemexclamation"))
    End Sub

    <Fact>
    Public Sub AnEventWithNoCurrentKeyOrNoFileIsBackedUpAndRestoredWithNoFile()
        AddEventWithNoFile("nocurrent", False)
        AddEventWithNoFile("novalue", True)
        Dim wrapper As New RegistryWrapper()
        wrapper.SaveSystemSound(wrapper.GetSystemSound(), backupFile)

        wrapper.RestoreSystemSound(backupFile)

        ' Both come back as empty strings: the restore creates the missing .current key for
        ' nocurrent and writes the empty file saved for each.
        Assert.Equal("", EventFile("nocurrent"))
        Assert.Equal("", EventFile("novalue"))
    End Sub

    <Fact>
    Public Sub RestoreRefusesAFileWithADtdAndChangesNothing()
        SetEvent("systemasterisk", Wav("asterisk.wav"))
        File.WriteAllText(backupFile, "<!DOCTYPE DocumentElement [<!ENTITY f """ & Wav("exclamation.wav") & """>]>" &
            "<DocumentElement><RegSound><SoundName>systemasterisk</SoundName><SoundFile>&f;</SoundFile></RegSound></DocumentElement>")

        ' The DTD is rejected while the file is read, before the loop that writes to the registry
        ' starts, so the entity never expands.
        Assert.Throws(Of Xml.XmlException)(Sub() Call New RegistryWrapper().RestoreSystemSound(backupFile))

        Assert.Equal(Wav("asterisk.wav"), EventFile("systemasterisk"))
    End Sub

End Class
