' The tests share one registry, the stand-in home's: each sets the events it needs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module SoundEvents

    Private Const Scheme As String = "AppEvents\Schemes\Apps\.Default\"

    Public Function Wav(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    Public Sub SetEvent(ByVal name As String, ByVal file As String)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(Scheme & name & "\.current")
            key.SetValue("", file)
        End Using
    End Sub

    ' Adds an event with no .current key, or with one that holds no file.
    Public Sub AddEventWithNoFile(ByVal name As String, ByVal withCurrentKey As Boolean)
        Registry.CurrentUser.CreateSubKey(Scheme & name & If(withCurrentKey, "\.current", "")).Close()
    End Sub

    Public Sub RemoveEvent(ByVal name As String)
        Registry.CurrentUser.DeleteSubKeyTree(Scheme & name, False)
    End Sub

    Public Function EventFile(ByVal name As String) As String
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(Scheme & name & "\.current")
            Return CStr(key.GetValue(""))
        End Using
    End Function

    ' Every event in the registry with its file, read apart from the program's code.
    Public Function AllEvents() As Dictionary(Of String, String)
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(Scheme)
            Return key.GetSubKeyNames().ToDictionary(Function(name) name, AddressOf EventFile)
        End Using
    End Function

End Module
