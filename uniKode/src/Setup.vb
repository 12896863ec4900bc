''' <summary>
''' Lets the user choose how keys are sent (Method) and when they act (Input). OK saves both under
''' MainForm's key; closing the dialog any other way saves nothing.
''' </summary>
Public Class Setup

    Const RegKey = "SOFTWARE\solmeza\uniKode for Armenian\"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same rules as MainForm.RegVariables: anything but "Send-It" is Copy-Paste, and
        ' anything but "Click" is Roll-Over.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey, "Method") = "Send-It" Then uiRadioSendIt.Checked = True Else uiRadioCopyPaste.Checked = True
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey, "Input") = "Click" Then uiRadioClick.Checked = True Else uiRadioRollOver.Checked = True
    End Sub

    Private Sub uiButOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiButOK.Click
        Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Method", IIf(uiRadioSendIt.Checked, "Send-It", "Copy-Paste"))
        Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Input", IIf(uiRadioClick.Checked, "Click", "Roll-Over"))
        Me.Close()
    End Sub
End Class
