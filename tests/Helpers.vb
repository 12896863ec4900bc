Imports System.IO
Imports System.Reflection

' The tests share the registry, the clipboard and PATH, so they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the private members that the program joins its parts through, and watches what it
''' hands to the browser and to xdotool.
''' </summary>
Module Helpers
    Public Const RegKey = "SOFTWARE\solmeza\uniKode for Armenian\"
    Const Members = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Function Member(ByVal target As Object, ByVal name As String) As Object
        Dim field = target.GetType().GetField(name, Members)
        If field IsNot Nothing Then Return field.GetValue(target)
        Return target.GetType().GetProperty(name, Members).GetValue(target, Nothing)
    End Function

    Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Members).Invoke(target, args)
    End Function

    Sub ClickFace(ByVal key As KeyButton.KeyButton)
        CallPrivate(key.Controls(0), "OnClick", EventArgs.Empty)
    End Sub

    Sub HoverFace(ByVal key As KeyButton.KeyButton)
        CallPrivate(key.Controls(0), "OnMouseHover", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Removes uniKode's settings, as before its first start.
    ''' </summary>
    Sub FreshRegistry()
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(RegKey, False)
    End Sub

    Function ReadSetting(ByVal name As String) As String
        Return uniKode.Registre.RegValue_Read(uniKode.RegRoot.HKLM, RegKey, name)
    End Function

    ''' <summary>
    ''' Puts a program of that name first on PATH that writes the arguments of each start, as a
    ''' line, to the file returned.
    ''' </summary>
    Function WatchProgram(ByVal name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim log = Path.Combine(folder, "opened.txt")
        Dim program = Path.Combine(folder, name)
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "echo ""$*"" >> '" & log & "'" & vbLf)
        Process.Start("chmod", "+x " & program).WaitForExit()
        File.WriteAllText(log, "")
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Return log
    End Function

    ''' <summary>
    ''' The lines written so far, once at least the given number has come or two seconds passed.
    ''' </summary>
    Function Opened(ByVal log As String, ByVal count As Integer) As String()
        Dim lines = File.ReadAllLines(log)
        For i = 1 To 20
            If lines.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
            lines = File.ReadAllLines(log)
        Next
        Return lines
    End Function
End Module
