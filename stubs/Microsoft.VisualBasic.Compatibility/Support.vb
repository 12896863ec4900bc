' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support, of which uniKode calls SendKeys
' alone. It hands the keys on to Windows Forms' own SendKeys.
Namespace VB6
    Public Module Support
        Public Sub SendKeys(ByVal Keys As String, ByVal Wait As Boolean)
            If Wait Then
                System.Windows.Forms.SendKeys.SendWait(Keys)
            Else
                System.Windows.Forms.SendKeys.Send(Keys)
            End If
        End Sub
    End Module
End Namespace
