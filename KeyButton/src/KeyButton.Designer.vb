Partial Class KeyButton
    Inherits System.Windows.Forms.UserControl

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTipKey = New System.Windows.Forms.ToolTip(Me.components)
        Me.uiLblFace = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTipKey
        '
        Me.ToolTipKey.ShowAlways = True
        '
        'uiLblFace
        '
        Me.uiLblFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblFace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiLblFace.Location = New System.Drawing.Point(0, 0)
        Me.uiLblFace.Name = "uiLblFace"
        Me.uiLblFace.Size = New System.Drawing.Size(42, 40)
        Me.uiLblFace.TabIndex = 0
        Me.uiLblFace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyButton
        '
        Me.Controls.Add(Me.uiLblFace)
        Me.Name = "KeyButton"
        Me.Size = New System.Drawing.Size(42, 40)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTipKey As System.Windows.Forms.ToolTip
    Friend WithEvents uiLblFace As System.Windows.Forms.Label

End Class
