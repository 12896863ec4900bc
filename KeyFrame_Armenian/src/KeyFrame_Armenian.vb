''' <summary>
''' Builds an on-screen Armenian keyboard from 45 KeyButton.KeyButton child controls and reports
''' which character the user picked. SetKeyValue gives each letter key (buttons 1 to 38) an
''' uppercase and a lowercase form, and Capslockit copies one of the two into each button's shown
''' Symbol, depending on mCapsLock. Buttons 39 to 45 get a fixed Symbol and are left alone by
''' Capslockit. Clicks from all 45 buttons, and roll-overs when enabled, go to two shared handlers.
''' These store the chosen character in mCharakter before raising KeyPressed or RollOver, so
''' listeners read it back through Symbol.
''' </summary>
Public Class KeyFrame_Armenian
    ''' <summary>
    ''' Last character taken from a click or an accepted roll-over, exposed through Symbol; it stays
    ''' empty until the first such event.
    ''' </summary>
    Dim mCharakter As String = ""
    ''' <summary>
    ''' Off by default, so hovering over a key changes nothing until a caller turns it on.
    ''' </summary>
    Dim mRollOverSensitive As Boolean = False
    ''' <summary>
    ''' Starts True, so a fresh control shows the uppercase letters.
    ''' </summary>
    Dim mCapsLock As Boolean = True

    ''' <summary>
    ''' Raised only while RollOverSensitive is True; it carries no arguments, so handlers must read
    ''' Symbol to learn which key was hovered.
    ''' </summary>
    Public Event RollOver()
    ''' <summary>
    ''' Raised on every click of any of the 45 buttons, after Symbol has already been updated.
    ''' </summary>
    Public Event KeyPressed()

    ''' <summary>
    ''' Sets up the designer controls, then fills in the key symbols and applies the initial caps
    ''' state.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        SetKeyValue()
        ' Must follow SetKeyValue, because Capslockit copies Symbol_maj or Symbol_min into Symbol.
        ' Run first, it would copy whatever those properties held before the letters were
        ' assigned.
        Capslockit()

    End Sub

    ''' <summary>
    ''' Setting the value redraws the letter keys at once, because the setter calls Capslockit; it
    ''' does not change the current Symbol.
    ''' </summary>
    Public Property Capslock() As Boolean
        Get
            Return mCapsLock
        End Get
        Set(ByVal Value As Boolean)
            mCapsLock = Value
            Capslockit()
        End Set
    End Property

    ''' <summary>
    ''' The flag is stored here for the roll-over handler and is also pushed down to every child
    ''' control.
    ''' </summary>
    Public Property RollOverSensitive() As Boolean
        Get
            Return mRollOverSensitive
        End Get
        Set(ByVal Value As Boolean)
            mRollOverSensitive = Value
            Dim ctrl As KeyButton.KeyButton
            ' The loop variable is typed KeyButton.KeyButton, so every direct child in Me.Controls
            ' must be of that type for the cast to succeed.
            For Each ctrl In Me.Controls
                ctrl.RollOverSensitive = mRollOverSensitive
            Next
        End Set
    End Property
    ''' <summary>
    ''' Declared without a type, so it returns Object; the value is always the String held in
    ''' mCharakter.
    ''' </summary>
    ReadOnly Property Symbol()
        Get
            Return mCharakter
        End Get
    End Property
    ''' <summary>
    ''' Loads the key data that Capslockit and the click handlers rely on. Buttons 1 to 38 get a
    ''' paired uppercase/lowercase letter and, for the first three, a tooltip. Buttons 39 to 45 get
    ''' only a direct Symbol.
    ''' </summary>
    Private Sub SetKeyValue()

        Me.KeyButton1.Symbol_maj = "Ա"
        Me.KeyButton1.Symbol_min = "ա"
        Me.KeyButton1.KeyToolTip = "aïp"

        Me.KeyButton2.Symbol_maj = "Բ"
        Me.KeyButton2.Symbol_min = "բ"
        Me.KeyButton2.KeyToolTip = "pèn"

        Me.KeyButton3.Symbol_maj = "Գ"
        Me.KeyButton3.Symbol_min = "գ"
        Me.KeyButton3.KeyToolTip = "kim"

        Me.KeyButton4.Symbol_maj = "Դ"
        Me.KeyButton4.Symbol_min = "դ"
        Me.KeyButton4.KeyToolTip = ""

        Me.KeyButton5.Symbol_maj = "Ե"
        Me.KeyButton5.Symbol_min = "ե"
        Me.KeyButton5.KeyToolTip = ""

        Me.KeyButton6.Symbol_maj = "Զ"
        Me.KeyButton6.Symbol_min = "զ"
        Me.KeyButton6.KeyToolTip = ""

        Me.KeyButton7.Symbol_maj = "Է"
        Me.KeyButton7.Symbol_min = "է"
        Me.KeyButton7.KeyToolTip = ""

        Me.KeyButton8.Symbol_maj = "Ը"
        Me.KeyButton8.Symbol_min = "ը"
        Me.KeyButton8.KeyToolTip = ""

        Me.KeyButton9.Symbol_maj = "Թ"
        Me.KeyButton9.Symbol_min = "թ"
        Me.KeyButton9.KeyToolTip = ""

        Me.KeyButton10.Symbol_maj = "Ժ"
        Me.KeyButton10.Symbol_min = "ժ"
        Me.KeyButton10.KeyToolTip = ""

        Me.KeyButton11.Symbol_maj = "Ի"
        Me.KeyButton11.Symbol_min = "ի"
        Me.KeyButton11.KeyToolTip = ""

        Me.KeyButton12.Symbol_maj = "Լ"
        Me.KeyButton12.Symbol_min = "լ"
        Me.KeyButton12.KeyToolTip = ""
        Me.KeyButton13.Symbol_maj = "Խ"
        Me.KeyButton13.Symbol_min = "խ"
        Me.KeyButton13.KeyToolTip = ""

        Me.KeyButton14.Symbol_maj = "Ծ"
        Me.KeyButton14.Symbol_min = "ծ"
        Me.KeyButton14.KeyToolTip = ""

        Me.KeyButton15.Symbol_maj = "Կ"
        Me.KeyButton15.Symbol_min = "կ"
        Me.KeyButton15.KeyToolTip = ""
        Me.KeyButton16.Symbol_maj = "Հ"
        Me.KeyButton16.Symbol_min = "հ"
        Me.KeyButton16.KeyToolTip = ""

        Me.KeyButton17.Symbol_maj = "Ձ"
        Me.KeyButton17.Symbol_min = "ձ"
        Me.KeyButton17.KeyToolTip = ""

        Me.KeyButton18.Symbol_maj = "Ղ"
        Me.KeyButton18.Symbol_min = "ղ"
        Me.KeyButton18.KeyToolTip = ""

        Me.KeyButton19.Symbol_maj = "Ճ"
        Me.KeyButton19.Symbol_min = "ճ"
        Me.KeyButton19.KeyToolTip = ""

        Me.KeyButton20.Symbol_maj = "Մ"
        Me.KeyButton20.Symbol_min = "մ"
        Me.KeyButton20.KeyToolTip = ""

        Me.KeyButton21.Symbol_maj = "Յ"
        Me.KeyButton21.Symbol_min = "յ"
        Me.KeyButton21.KeyToolTip = ""

        Me.KeyButton22.Symbol_maj = "Ն"
        Me.KeyButton22.Symbol_min = "ն"
        Me.KeyButton22.KeyToolTip = ""

        Me.KeyButton23.Symbol_maj = "Շ"
        Me.KeyButton23.Symbol_min = "շ"
        Me.KeyButton23.KeyToolTip = ""

        Me.KeyButton24.Symbol_maj = "Ո"
        Me.KeyButton24.Symbol_min = "ո"
        Me.KeyButton24.KeyToolTip = ""

        Me.KeyButton25.Symbol_maj = "Չ"
        Me.KeyButton25.Symbol_min = "չ"
        Me.KeyButton25.KeyToolTip = ""

        Me.KeyButton26.Symbol_maj = "Պ"
        Me.KeyButton26.Symbol_min = "պ"
        Me.KeyButton26.KeyToolTip = ""

        Me.KeyButton27.Symbol_maj = "Ջ"
        Me.KeyButton27.Symbol_min = "ջ"
        Me.KeyButton27.KeyToolTip = ""

        Me.KeyButton28.Symbol_maj = "Ռ"
        Me.KeyButton28.Symbol_min = "ռ"
        Me.KeyButton28.KeyToolTip = ""


        Me.KeyButton29.Symbol_maj = "Ս"
        Me.KeyButton29.Symbol_min = "ս"
        Me.KeyButton29.KeyToolTip = ""


        Me.KeyButton30.Symbol_maj = "Վ"
        Me.KeyButton30.Symbol_min = "վ"
        Me.KeyButton30.KeyToolTip = ""


        Me.KeyButton31.Symbol_maj = "Տ"
        Me.KeyButton31.Symbol_min = "տ"
        Me.KeyButton31.KeyToolTip = ""


        Me.KeyButton32.Symbol_maj = "Ր"
        Me.KeyButton32.Symbol_min = "ր"
        Me.KeyButton32.KeyToolTip = ""
        Me.KeyButton33.Symbol_maj = "Ց"
        Me.KeyButton33.Symbol_min = "ց"
        Me.KeyButton33.KeyToolTip = ""

        Me.KeyButton34.Symbol_maj = "Ւ"
        Me.KeyButton34.Symbol_min = "ւ"
        Me.KeyButton34.KeyToolTip = ""
        Me.KeyButton35.Symbol_maj = "Փ"
        Me.KeyButton35.Symbol_min = "փ"
        Me.KeyButton35.KeyToolTip = ""
        Me.KeyButton36.Symbol_maj = "Ք"
        Me.KeyButton36.Symbol_min = "ք"
        Me.KeyButton36.KeyToolTip = ""

        Me.KeyButton37.Symbol_maj = "Օ"
        Me.KeyButton37.Symbol_min = "օ"
        Me.KeyButton37.KeyToolTip = ""

        Me.KeyButton38.Symbol_maj = "Ֆ"
        Me.KeyButton38.Symbol_min = "ֆ"
        Me.KeyButton38.KeyToolTip = ""

        ' From here on each button's Symbol is set directly instead of through
        ' Symbol_maj/Symbol_min. Capslockit only touches buttons 1 to 38, so these keys look the
        ' same in both caps states.
        Me.KeyButton39.Symbol = "ՙ"
        ' If the button reports this string as its special symbol, the click handler keeps only
        ' its last character, "ՙ", the same as this key's plain Symbol.
        Me.KeyButton39.SymbolSpecial = "Նՙ"
        Me.KeyButton39.KeyToolTip = ""
        Me.KeyButton40.Symbol = "՚"
        Me.KeyButton40.KeyToolTip = "Բ՚"
        Me.KeyButton41.Symbol = "՛"
        Me.KeyButton41.KeyToolTip = ""
        ' This Symbol has three characters. With no special symbol reported, the handlers pass the
        ' whole string on unchanged; they do not shorten it.
        Me.KeyButton42.Symbol = "՜ՙ՚"
        Me.KeyButton42.KeyToolTip = ""
        Me.KeyButton43.Symbol = "՝ՙ՚"
        Me.KeyButton43.KeyToolTip = ""
        Me.KeyButton44.Symbol = "ՙ՚՞"
        Me.KeyButton44.KeyToolTip = ""
        Me.KeyButton45.Symbol = "՟ՙ՚"
        Me.KeyButton45.KeyToolTip = ""
    End Sub

    ''' <summary>
    ''' Shared click handler for all 45 buttons. It prefers the special symbol when one is reported,
    ''' otherwise it takes the plain symbol, and it stores the result before notifying listeners.
    ''' </summary>
    Private Sub KeyButton_ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles KeyButton1.ButtonClick, KeyButton2.ButtonClick, KeyButton3.ButtonClick, KeyButton4.ButtonClick, KeyButton5.ButtonClick, KeyButton6.ButtonClick, KeyButton7.ButtonClick, KeyButton8.ButtonClick, KeyButton9.ButtonClick, KeyButton10.ButtonClick, KeyButton11.ButtonClick, KeyButton12.ButtonClick, KeyButton13.ButtonClick, KeyButton14.ButtonClick, KeyButton15.ButtonClick, KeyButton16.ButtonClick, KeyButton17.ButtonClick, KeyButton18.ButtonClick, KeyButton19.ButtonClick, KeyButton20.ButtonClick, KeyButton21.ButtonClick, KeyButton22.ButtonClick, KeyButton23.ButtonClick, KeyButton24.ButtonClick, KeyButton25.ButtonClick, KeyButton26.ButtonClick, KeyButton27.ButtonClick, KeyButton28.ButtonClick, KeyButton29.ButtonClick, KeyButton30.ButtonClick, KeyButton31.ButtonClick, KeyButton32.ButtonClick, KeyButton33.ButtonClick, KeyButton34.ButtonClick, KeyButton35.ButtonClick, KeyButton36.ButtonClick, KeyButton37.ButtonClick, KeyButton38.ButtonClick, KeyButton39.ButtonClick, KeyButton40.ButtonClick, KeyButton41.ButtonClick, KeyButton42.ButtonClick, KeyButton43.ButtonClick, KeyButton44.ButtonClick, KeyButton45.ButtonClick
        If SpecialSymbol <> "" Then
            ' Right keeps only the final character. For example, "Նՙ" becomes "ՙ", and a
            ' one-character value passes through as it is.
            mCharakter = Microsoft.VisualBasic.Right(SpecialSymbol, 1)
        Else
            ' An empty special symbol falls through to here, so a button that never set one
            ' reports its displayed Symbol.
            mCharakter = Symbol
        End If
        ' mCharakter is already updated at this point, so a KeyPressed handler that reads Symbol
        ' gets the key just clicked.
        RaiseEvent KeyPressed()

    End Sub

    ''' <summary>
    ''' Applies the same symbol choice as the click handler, but only while roll-over sensitivity is
    ''' on.
    ''' </summary>
    Private Sub KeyButton_RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles KeyButton1.RollOver, KeyButton2.RollOver, KeyButton3.RollOver, KeyButton4.RollOver, KeyButton5.RollOver, KeyButton6.RollOver, KeyButton7.RollOver, KeyButton8.RollOver, KeyButton9.RollOver, KeyButton10.RollOver, KeyButton11.RollOver, KeyButton12.RollOver, KeyButton13.RollOver, KeyButton14.RollOver, KeyButton15.RollOver, KeyButton16.RollOver, KeyButton17.RollOver, KeyButton18.RollOver, KeyButton19.RollOver, KeyButton20.RollOver, KeyButton21.RollOver, KeyButton22.RollOver, KeyButton23.RollOver, KeyButton24.RollOver, KeyButton25.RollOver, KeyButton26.RollOver, KeyButton27.RollOver, KeyButton28.RollOver, KeyButton29.RollOver, KeyButton30.RollOver, KeyButton31.RollOver, KeyButton32.RollOver, KeyButton33.RollOver, KeyButton34.RollOver, KeyButton35.RollOver, KeyButton36.RollOver, KeyButton37.RollOver, KeyButton38.RollOver, KeyButton39.RollOver, KeyButton40.RollOver, KeyButton41.RollOver, KeyButton42.RollOver, KeyButton43.RollOver, KeyButton44.RollOver, KeyButton45.RollOver

        ' When sensitivity is off, neither mCharakter nor the RollOver event changes. Symbol keeps
        ' the value from the last click or accepted roll-over.
        If mRollOverSensitive = True Then
            If SpecialSymbol <> "" Then
                mCharakter = Microsoft.VisualBasic.Right(SpecialSymbol, 1)
            Else
                mCharakter = Symbol
            End If
            RaiseEvent RollOver()
        End If

    End Sub

    ''' <summary>
    ''' Switches buttons 1 to 38 between their uppercase and lowercase forms by copying the chosen
    ''' form into Symbol. It reads values that SetKeyValue must already have set, and a key added to
    ''' SetKeyValue also needs a line in both branches here.
    ''' </summary>
    Private Sub Capslockit()
        If mCapsLock = True Then
            Me.KeyButton1.Symbol = KeyButton1.Symbol_maj
            Me.KeyButton2.Symbol = KeyButton2.Symbol_maj
            Me.KeyButton3.Symbol = KeyButton3.Symbol_maj
            Me.KeyButton4.Symbol = KeyButton4.Symbol_maj
            Me.KeyButton5.Symbol = KeyButton5.Symbol_maj
            Me.KeyButton6.Symbol = KeyButton6.Symbol_maj
            Me.KeyButton7.Symbol = KeyButton7.Symbol_maj
            Me.KeyButton8.Symbol = KeyButton8.Symbol_maj
            Me.KeyButton9.Symbol = KeyButton9.Symbol_maj
            Me.KeyButton10.Symbol = KeyButton10.Symbol_maj
            Me.KeyButton11.Symbol = KeyButton11.Symbol_maj
            Me.KeyButton12.Symbol = KeyButton12.Symbol_maj
            Me.KeyButton13.Symbol = KeyButton13.Symbol_maj
            Me.KeyButton14.Symbol = KeyButton14.Symbol_maj
            Me.KeyButton15.Symbol = KeyButton15.Symbol_maj
            Me.KeyButton16.Symbol = KeyButton16.Symbol_maj
            Me.KeyButton17.Symbol = KeyButton17.Symbol_maj
            Me.KeyButton18.Symbol = KeyButton18.Symbol_maj
            Me.KeyButton19.Symbol = KeyButton19.Symbol_maj
            Me.KeyButton20.Symbol = KeyButton20.Symbol_maj
            Me.KeyButton21.Symbol = KeyButton21.Symbol_maj
            Me.KeyButton22.Symbol = KeyButton22.Symbol_maj
            Me.KeyButton23.Symbol = KeyButton23.Symbol_maj
            Me.KeyButton24.Symbol = KeyButton24.Symbol_maj
            Me.KeyButton25.Symbol = KeyButton25.Symbol_maj
            Me.KeyButton26.Symbol = KeyButton26.Symbol_maj
            Me.KeyButton27.Symbol = KeyButton27.Symbol_maj
            Me.KeyButton28.Symbol = KeyButton28.Symbol_maj
            Me.KeyButton29.Symbol = KeyButton29.Symbol_maj
            Me.KeyButton30.Symbol = KeyButton30.Symbol_maj
            Me.KeyButton31.Symbol = KeyButton31.Symbol_maj
            Me.KeyButton32.Symbol = KeyButton32.Symbol_maj
            Me.KeyButton33.Symbol = KeyButton33.Symbol_maj
            Me.KeyButton34.Symbol = KeyButton34.Symbol_maj
            Me.KeyButton35.Symbol = KeyButton35.Symbol_maj
            Me.KeyButton36.Symbol = KeyButton36.Symbol_maj
            Me.KeyButton37.Symbol = KeyButton37.Symbol_maj
            Me.KeyButton38.Symbol = KeyButton38.Symbol_maj
        Else
            ' Lowercase branch, reached when Capslock is False. It mirrors the uppercase branch
            ' button for button.
            Me.KeyButton1.Symbol = KeyButton1.Symbol_min
            Me.KeyButton2.Symbol = KeyButton2.Symbol_min
            Me.KeyButton3.Symbol = KeyButton3.Symbol_min
            Me.KeyButton4.Symbol = KeyButton4.Symbol_min
            Me.KeyButton5.Symbol = KeyButton5.Symbol_min
            Me.KeyButton6.Symbol = KeyButton6.Symbol_min
            Me.KeyButton7.Symbol = KeyButton7.Symbol_min
            Me.KeyButton8.Symbol = KeyButton8.Symbol_min
            Me.KeyButton9.Symbol = KeyButton9.Symbol_min
            Me.KeyButton10.Symbol = KeyButton10.Symbol_min
            Me.KeyButton11.Symbol = KeyButton11.Symbol_min
            Me.KeyButton12.Symbol = KeyButton12.Symbol_min
            Me.KeyButton13.Symbol = KeyButton13.Symbol_min
            Me.KeyButton14.Symbol = KeyButton14.Symbol_min
            Me.KeyButton15.Symbol = KeyButton15.Symbol_min
            Me.KeyButton16.Symbol = KeyButton16.Symbol_min
            Me.KeyButton17.Symbol = KeyButton17.Symbol_min
            Me.KeyButton18.Symbol = KeyButton18.Symbol_min
            Me.KeyButton19.Symbol = KeyButton19.Symbol_min
            Me.KeyButton20.Symbol = KeyButton20.Symbol_min
            Me.KeyButton21.Symbol = KeyButton21.Symbol_min
            Me.KeyButton22.Symbol = KeyButton22.Symbol_min
            Me.KeyButton23.Symbol = KeyButton23.Symbol_min
            Me.KeyButton24.Symbol = KeyButton24.Symbol_min
            Me.KeyButton25.Symbol = KeyButton25.Symbol_min
            Me.KeyButton26.Symbol = KeyButton26.Symbol_min
            Me.KeyButton27.Symbol = KeyButton27.Symbol_min
            Me.KeyButton28.Symbol = KeyButton28.Symbol_min
            Me.KeyButton29.Symbol = KeyButton29.Symbol_min
            Me.KeyButton30.Symbol = KeyButton30.Symbol_min
            Me.KeyButton31.Symbol = KeyButton31.Symbol_min
            Me.KeyButton32.Symbol = KeyButton32.Symbol_min
            Me.KeyButton33.Symbol = KeyButton33.Symbol_min
            Me.KeyButton34.Symbol = KeyButton34.Symbol_min
            Me.KeyButton35.Symbol = KeyButton35.Symbol_min
            Me.KeyButton36.Symbol = KeyButton36.Symbol_min
            Me.KeyButton37.Symbol = KeyButton37.Symbol_min
            Me.KeyButton38.Symbol = KeyButton38.Symbol_min
        End If

    End Sub


End Class
