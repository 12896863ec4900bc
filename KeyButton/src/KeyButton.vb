''' <summary>
''' One key of the on-screen keyboard. Its face is a label showing Symbol. A click on the face
''' raises ButtonClick, and the mouse resting on it raises RollOver while RollOverSensitive is
''' True. Both events carry Symbol and SymbolSpecial as they are at that moment.
''' </summary>
Public Class KeyButton

    Public Event ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String)
    Public Event RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String)

    ''' <summary>
    ''' Capital and small letter kept for the host, which copies one of them into Symbol. They
    ''' leave the face alone.
    ''' </summary>
    Public Property Symbol_maj() As String
    Public Property Symbol_min() As String
    Public Property SymbolSpecial() As String = ""
    Public Property RollOverSensitive() As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The text on the face, shown as soon as it is set.
    ''' </summary>
    Public Property Symbol() As String
        Get
            Return uiLblFace.Text
        End Get
        Set(ByVal Value As String)
            uiLblFace.Text = Value
        End Set
    End Property

    Public Property SymbolFont() As Font
        Get
            Return uiLblFace.Font
        End Get
        Set(ByVal Value As Font)
            uiLblFace.Font = Value
        End Set
    End Property

    ''' <summary>
    ''' The colour of the face. The control's own BackColor stays apart from it.
    ''' </summary>
    Public Property KeybuttonBackColor() As Color
        Get
            Return uiLblFace.BackColor
        End Get
        Set(ByVal Value As Color)
            uiLblFace.BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing or "" shows no tooltip.
    ''' </summary>
    Public Property KeyToolTip() As String
        Get
            Return ToolTipKey.GetToolTip(uiLblFace)
        End Get
        Set(ByVal Value As String)
            ToolTipKey.SetToolTip(uiLblFace, Value)
        End Set
    End Property

    Private Sub uiLblFace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblFace.Click
        RaiseEvent ButtonClick(Symbol, SymbolSpecial)
    End Sub

    Private Sub uiLblFace_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblFace.MouseHover
        If RollOverSensitive Then RaiseEvent RollOver(Symbol, SymbolSpecial)
    End Sub
End Class
