Partial Public Class Setup
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents uiGroupMethod As System.Windows.Forms.GroupBox
    Friend WithEvents uiRadioSendIt As System.Windows.Forms.RadioButton
    Friend WithEvents uiRadioCopyPaste As System.Windows.Forms.RadioButton
    Friend WithEvents uiGroupInput As System.Windows.Forms.GroupBox
    Friend WithEvents uiRadioClick As System.Windows.Forms.RadioButton
    Friend WithEvents uiRadioRollOver As System.Windows.Forms.RadioButton
    Friend WithEvents uiButOK As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.uiGroupMethod = New System.Windows.Forms.GroupBox
        Me.uiRadioSendIt = New System.Windows.Forms.RadioButton
        Me.uiRadioCopyPaste = New System.Windows.Forms.RadioButton
        Me.uiGroupInput = New System.Windows.Forms.GroupBox
        Me.uiRadioClick = New System.Windows.Forms.RadioButton
        Me.uiRadioRollOver = New System.Windows.Forms.RadioButton
        Me.uiButOK = New System.Windows.Forms.Button
        Me.uiGroupMethod.SuspendLayout()
        Me.uiGroupInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiGroupMethod
        '
        Me.uiGroupMethod.Controls.Add(Me.uiRadioSendIt)
        Me.uiGroupMethod.Controls.Add(Me.uiRadioCopyPaste)
        Me.uiGroupMethod.Location = New System.Drawing.Point(8, 8)
        Me.uiGroupMethod.Name = "uiGroupMethod"
        Me.uiGroupMethod.Size = New System.Drawing.Size(120, 72)
        Me.uiGroupMethod.TabIndex = 0
        Me.uiGroupMethod.TabStop = False
        Me.uiGroupMethod.Text = "Method"
        '
        'uiRadioSendIt
        '
        Me.uiRadioSendIt.Location = New System.Drawing.Point(12, 20)
        Me.uiRadioSendIt.Name = "uiRadioSendIt"
        Me.uiRadioSendIt.Size = New System.Drawing.Size(100, 20)
        Me.uiRadioSendIt.TabIndex = 0
        Me.uiRadioSendIt.Text = "Send-It"
        '
        'uiRadioCopyPaste
        '
        Me.uiRadioCopyPaste.Location = New System.Drawing.Point(12, 44)
        Me.uiRadioCopyPaste.Name = "uiRadioCopyPaste"
        Me.uiRadioCopyPaste.Size = New System.Drawing.Size(100, 20)
        Me.uiRadioCopyPaste.TabIndex = 1
        Me.uiRadioCopyPaste.Text = "Copy-Paste"
        '
        'uiGroupInput
        '
        Me.uiGroupInput.Controls.Add(Me.uiRadioClick)
        Me.uiGroupInput.Controls.Add(Me.uiRadioRollOver)
        Me.uiGroupInput.Location = New System.Drawing.Point(136, 8)
        Me.uiGroupInput.Name = "uiGroupInput"
        Me.uiGroupInput.Size = New System.Drawing.Size(120, 72)
        Me.uiGroupInput.TabIndex = 1
        Me.uiGroupInput.TabStop = False
        Me.uiGroupInput.Text = "Input"
        '
        'uiRadioClick
        '
        Me.uiRadioClick.Location = New System.Drawing.Point(12, 20)
        Me.uiRadioClick.Name = "uiRadioClick"
        Me.uiRadioClick.Size = New System.Drawing.Size(100, 20)
        Me.uiRadioClick.TabIndex = 0
        Me.uiRadioClick.Text = "Click"
        '
        'uiRadioRollOver
        '
        Me.uiRadioRollOver.Location = New System.Drawing.Point(12, 44)
        Me.uiRadioRollOver.Name = "uiRadioRollOver"
        Me.uiRadioRollOver.Size = New System.Drawing.Size(100, 20)
        Me.uiRadioRollOver.TabIndex = 1
        Me.uiRadioRollOver.Text = "Roll-Over"
        '
        'uiButOK
        '
        Me.uiButOK.Location = New System.Drawing.Point(94, 90)
        Me.uiButOK.Name = "uiButOK"
        Me.uiButOK.Size = New System.Drawing.Size(76, 24)
        Me.uiButOK.TabIndex = 2
        Me.uiButOK.Text = "OK"
        '
        'Setup
        '
        Me.AcceptButton = Me.uiButOK
        Me.ClientSize = New System.Drawing.Size(264, 122)
        Me.Controls.Add(Me.uiButOK)
        Me.Controls.Add(Me.uiGroupInput)
        Me.Controls.Add(Me.uiGroupMethod)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "uniKode Setup"
        Me.TopMost = True
        Me.uiGroupMethod.ResumeLayout(False)
        Me.uiGroupInput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
