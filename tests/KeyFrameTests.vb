Imports Xunit

''' <summary>
''' xUnit builds a new instance for each Fact, so every test starts with an empty frame and empty
''' lists, Capslock on and hovering ignored.
''' </summary>
Public Class KeyFrameTests

    ''' <summary>
    ''' The keyboard as MainForm builds it, with what it raises collected.
    ''' </summary>
    Private ReadOnly frame As New KeyFrame_Armenian.KeyFrame_Armenian With {.Capslock = True, .RollOverSensitive = False}
    Private ReadOnly pressed As New List(Of String)
    Private ReadOnly rolled As New List(Of String)

    Public Sub New()
        ' The handlers ignore the event arguments and record frame.Symbol, so the lists show what
        ' the frame holds after each key.
        AddHandler frame.KeyPressed, Sub() pressed.Add(frame.Symbol)
        AddHandler frame.RollOver, Sub() rolled.Add(frame.Symbol)
    End Sub

    Private Function Key(ByVal number As Integer) As KeyButton.KeyButton
        Return Member(frame, "KeyButton" & number)
    End Function

    <Fact>
    Public Sub ClickingALetterGivesTheCaseThatCapslockSays()
        ClickFace(Key(1))
        ' Turning Capslock off makes the same key give the small letter, and it changes the face
        ' as well.
        frame.Capslock = False
        ClickFace(Key(1))
        Assert.Equal({"Ա", "ա"}, pressed)
        Assert.Equal("ա", Key(1).Symbol)
    End Sub

    <Fact>
    Public Sub SignKeysGiveTheLastSpecialCharacterElseTheirWholeSymbol()
        ClickFace(Key(39))
        ClickFace(Key(42))
        ' Key 39 gives one character and key 42 all three of its own, and turning Capslock off
        ' afterwards leaves key 42's face as it was.
        frame.Capslock = False
        Assert.Equal({"ՙ", "՜ՙ՚"}, pressed)
        Assert.Equal("՜ՙ՚", Key(42).Symbol)
    End Sub

    <Fact>
    Public Sub HoveringGivesTheKeyOnlyWhileRollOverSensitive()
        ClickFace(Key(2))
        ' While RollOverSensitive is False, a hover neither raises RollOver nor replaces the
        ' Symbol that the click set.
        HoverFace(Key(3))
        Assert.Empty(rolled)
        Assert.Equal("Բ", frame.Symbol)

        frame.RollOverSensitive = True
        HoverFace(Key(3))
        Assert.Equal({"Գ"}, rolled)
        Assert.Equal("Գ", frame.Symbol)
    End Sub

    <Fact>
    Public Sub KeyTooltipsShowAlwaysOnTheKeysThatHaveOne()
        ' ShowAlways lets a tip appear even when the form is not active.
        Dim tip As ToolTip = Member(Key(1), "ToolTipKey")
        Assert.True(tip.ShowAlways)
        Assert.Equal("aïp", tip.GetToolTip(Key(1).Controls(0)))
        Assert.Equal("Բ՚", Key(40).KeyToolTip)
        ' A key without a tip reads back an empty string.
        Assert.Equal("", Key(4).KeyToolTip)
    End Sub
End Class
