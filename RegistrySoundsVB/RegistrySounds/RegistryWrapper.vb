' Reads, writes, backs up and restores the current user's per-event sound file paths in the
' registry, carrying them in a RegSound data table with one row per event name. GetSystemSound
' builds the table by listing the event subkeys and reading each event's .current default value.
' SetSystemSound and RestoreSystemSound write that value back, and both find the key through
' getRegKeyPath. SaveSystemSound writes the table to XML, and RestoreSystemSound reads that XML
' back before writing. PlayRegistrySound resolves a stored file name to a path and plays it.
Imports Microsoft.Win32
Imports System.Xml

Namespace RegistrySounds
    Public Class RegistryWrapper

        ''' <summary>
        ''' The trailing backslash lets getRegKeyPath join an event name straight on.
        ''' </summary>
        Private hivePrefix As String = "AppEvents\Schemes\Apps\.Default\"

        Private hiveSuffix As String = "\.current"

        Public Function GetSystemSound() As RegSound.RegSoundDataTable

            ' Opened read-only just to copy the event names; the same variable is then reused for
            ' each event's key.
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(hivePrefix)
            Dim keys As String() = key.GetSubKeyNames()
            key.Close()
            Dim soundDataTable As New RegSound.RegSoundDataTable()
            Dim soundData As RegSound.RegSoundRow
            For Each soundName As String In keys
                soundData = soundDataTable.NewRegSoundRow()
                soundData.SoundName = soundName
                ' The empty name reads the key's default value, which is the event's sound file; an
                ' event with no .current key or no value has none.
                key = My.Computer.Registry.CurrentUser.OpenSubKey(getRegKeyPath(soundName))
                soundData.SoundFile = If(key?.GetValue(""), "")
                key?.Close()
                soundDataTable.Rows.Add(soundData)
            Next

            Return soundDataTable

        End Function

        Public Sub SetSystemSound(ByVal sounds As RegSound.RegSoundDataTable, ByVal soundPath As String)

            Dim key As Microsoft.Win32.RegistryKey
            For Each soundRowData As RegSound.RegSoundRow In sounds
                ' Opened writable, and made where missing, because SetValue needs write access;
                ' every listed event gets the same path.
                key = My.Computer.Registry.CurrentUser.CreateSubKey(getRegKeyPath(soundRowData.SoundName))
                ' Stored as a plain string, so a path holding %SystemRoot% is written as literal
                ' text.
                key.SetValue("", soundPath, RegistryValueKind.String)
                key.Close()
            Next

        End Sub

        Public Sub SaveSystemSound(ByVal sounds As RegSound.RegSoundDataTable, ByVal savePath As String)

            sounds.WriteXml(savePath)

        End Sub

        Public Sub RestoreSystemSound(ByVal savePath As String)

            Dim dt As New RegSound.RegSoundDataTable()
            Dim readerSettings As New XmlReaderSettings()
            ' With DTDs refused and no resolver, the backup file cannot pull in outside
            ' definitions or entities while it is read.
            readerSettings.DtdProcessing = DtdProcessing.Prohibit
            readerSettings.XmlResolver = Nothing
            Using reader As XmlReader = XmlReader.Create(savePath, readerSettings)
                dt.ReadXml(reader)
            End Using
            Dim key As RegistryKey
            ' Events missing from the file keep their current sound. A row with an empty SoundFile
            ' writes an empty value, which GetSystemSound then reads back as no sound.
            For Each soundRowData As RegSound.RegSoundRow In dt
                key = My.Computer.Registry.CurrentUser.CreateSubKey(getRegKeyPath(soundRowData.SoundName))
                key.SetValue("", soundRowData.SoundFile, RegistryValueKind.String)
                key.Close()
            Next

        End Sub

        Public Sub PlayRegistrySound(ByVal soundFile As String)

            ' An empty file name plays nothing; a bare file name plays from the system media folder.
            If soundFile <> "" Then
                ' For example, "chimes.wav" becomes the expanded system root plus
                ' "media\chimes.wav".
                If soundFile.IndexOf("\"c) = -1 Then
                    soundFile = IO.Path.Combine(Environment.ExpandEnvironmentVariables("%SystemRoot%"), "media", soundFile)
                End If

                My.Computer.Audio.Play(soundFile)
            End If

        End Sub

        Private Function getRegKeyPath(ByVal s As String) As String

            ' For an event named X this gives "AppEvents\Schemes\Apps\.Default\X\.current".
            Return hivePrefix + s + hiveSuffix

        End Function

    End Class

End Namespace
