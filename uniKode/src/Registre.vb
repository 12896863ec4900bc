''' <summary>
''' The registry roots that uniKode keeps its settings under.
''' </summary>
Public Enum RegRoot
    HKLM
End Enum

''' <summary>
''' Reads and writes uniKode's settings as text values. Key is the path below the root and may end
''' with a backslash.
''' </summary>
Public Module Registre

    ''' <summary>
    ''' Returns "" when the key or the value is missing.
    ''' </summary>
    Public Function RegValue_Read(ByVal Root As RegRoot, ByVal Key As String, ByVal Name As String) As String
        ' HKLM is the only root there is.
        Using aKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(Key)
            If aKey Is Nothing Then Return ""
            Return CStr(aKey.GetValue(Name, ""))
        End Using
    End Function

    ''' <summary>
    ''' Creates the key first when it is missing.
    ''' </summary>
    Public Sub RegValue_Set(ByVal Root As RegRoot, ByVal Key As String, ByVal Name As String, ByVal Value As String)
        Using aKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(Key)
            aKey.SetValue(Name, Value)
        End Using
    End Sub
End Module
