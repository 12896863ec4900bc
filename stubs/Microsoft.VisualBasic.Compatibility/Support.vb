' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support, of which uniKode calls SendKeys
' alone. It types the keys into the window that has the input focus: on Windows it hands them on
' to Windows Forms' own SendKeys, elsewhere to xdotool, waiting for it to exit.
Namespace VB6
    Public Module Support
        Public Sub SendKeys(ByVal Keys As String, ByVal Wait As Boolean)
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                Select Case Keys
                    Case "{Enter}"
                        Keys = "key Return"
                    Case "{BackSpace}"
                        Keys = "key BackSpace"
                    Case Else
                        Keys = "type -- """ & Keys & """"
                End Select
                Process.Start("xdotool", Keys).WaitForExit()
            ElseIf Wait Then
                System.Windows.Forms.SendKeys.SendWait(Keys)
            Else
                System.Windows.Forms.SendKeys.Send(Keys)
            End If
        End Sub
    End Module
End Namespace
