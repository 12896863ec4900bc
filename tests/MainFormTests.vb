Imports uniKode
Imports Xunit

Public Class MainFormTests

    <Fact>
    Public Sub FirstStartWritesDefaultsAndOpensTheThankYouPageOnce()
        FreshRegistry()
        ' A logging script named like the browser and put first on PATH records each address the
        ' program opens.
        Dim log = WatchProgram("iexplore.exe")
        ' Show raises Load, so the start-up steps run before the form is disposed.
        Using form As New MainForm
            form.Show()
        End Using
        Assert.Equal("True", ReadSetting("Installation-1.00"))
        Assert.Equal("Send-It", ReadSetting("Method"))
        Assert.Equal("Click", ReadSetting("Input"))
        Assert.Equal({"http://solmeza.com/armenia/thankyou_unikode_armenian.html"}, Opened(log, 1))

        ' Changing Method before the second start shows whether a later start keeps the settings
        ' that already exist.
        uniKode.Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Method", "Copy-Paste")
        Using form As New MainForm
            form.Show()
        End Using
        Assert.Equal("Copy-Paste", ReadSetting("Method"))
        ' Opened waits the full two seconds for a second line, so a single line means the page
        ' opened only on the first start.
        Assert.Single(Opened(log, 2))
    End Sub

    <Fact>
    Public Sub LinksOpenTheirPages()
        Dim log = WatchProgram("iexplore.exe")
        Using form As New MainForm
            ' The link handlers are called directly with Nothing for sender and arguments, on a
            ' form that is never shown.
            CallPrivate(form, "uiLblVersion_LinkClicked", Nothing, Nothing)
            CallPrivate(form, "uiLinkLabel_TV_LinkClicked", Nothing, Nothing)
            CallPrivate(form, "uiLinkLabel_Radio_LinkClicked", Nothing, Nothing)
        End Using
        ' The three browsers run side by side, so their addresses may come in any order.
        Dim pages = Opened(log, 3)
        ' Sorting makes the comparison independent of the order in which the programs started.
        Array.Sort(pages)
        Assert.Equal({"http://solmeza.com/armenia/armenian_radio.html", "http://solmeza.com/armenia/armenian_tv.html", "http://solmeza.com/armenia/index.html"}, pages)
    End Sub

    <Fact>
    Public Sub SendItTypesKeysAndLabelsThroughXdotoolInOrder()
        FreshRegistry()
        ' The default Send-It method goes through SendKeys, which on Unix starts xdotool once per
        ' key and waits for it, so the log keeps the order of the clicks.
        Dim log = WatchProgram("xdotool")
        Using form As New MainForm
            form.Show()
            ClickFace(Member(Member(form, "aKeyFrame"), "KeyButton1"))
            ' Each label is passed as sender to the shared uiLbl_Click handler, as a real click on
            ' it would pass it.
            For Each label In {"uiLblButEnter", "uiLblButSpace", "uiLblButBack"}
                CallPrivate(form, "uiLbl_Click", Member(form, label), EventArgs.Empty)
            Next
            ClickFace(Member(form, "Keybutton_ArmenianPoint"))
            ' The "։" that the key shows is a box on top of it: a click on it sends "։" once.
            Dim box = Member(form, "uiTextBoxArmenianPoint")
            ' MouseDown comes before Click, as in a real left click at point 3,3 inside the box.
            CallPrivate(box, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 3, 3, 0))
            CallPrivate(box, "OnClick", EventArgs.Empty)
        End Using
        ' SendKeys starts xdotool with type -- "ա" and the script receives three arguments, which
        ' echo joins with spaces; Space gives type -- and then the space itself, hence two spaces.
        Assert.Equal({"type -- ա", "key Return", "type --  ", "key BackSpace", "type -- ։", "type -- ։"}, Opened(log, 6))
    End Sub

    <Fact>
    Public Sub CopyPastePastesLettersButSendsEnterSpaceAndBackAsKeys()
        FreshRegistry()
        ' Writing the marker first makes this a later start, as in the second half of the first
        ' test, so Method keeps Copy-Paste.
        uniKode.Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Installation-1.00", "True")
        uniKode.Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Method", "Copy-Paste")
        Using form As New MainForm
            form.Show()
            ClickFace(Member(Member(form, "aKeyFrame"), "KeyButton1"))
            Assert.Equal("ա", Clipboard.GetText())

            For Each caption In {"Enter", "Space", "Back"}
                ' Finding the x still there after each caption shows that these three are sent as
                ' keys and not pasted.
                Clipboard.SetText("x")
                CallPrivate(form, "SendText", caption)
                Assert.Equal("x", Clipboard.GetText())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CapslockFlipsIsSavedAndSurvivesARestart()
        FreshRegistry()
        uniKode.Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Installation-1.00", "True")
        Using form As New MainForm
            form.Show()
            Dim frame = Member(form, "aKeyFrame")
            Dim label = Member(form, "uiLblCapslock")
            ' No Capslock value has been written yet, and the frame starts with it off.
            Assert.False(frame.Capslock)

            ' Each call flips the frame, stores a lowercase true or false and recolours the label.
            CallPrivate(form, "Capslockage")
            Assert.True(frame.Capslock)
            Assert.Equal("true", ReadSetting("Capslock"))
            Assert.Equal(Color.Moccasin, label.BackColor)

            CallPrivate(form, "Capslockage")
            Assert.False(frame.Capslock)
            Assert.Equal("false", ReadSetting("Capslock"))
            Assert.Equal(Color.PapayaWhip, label.BackColor)
            ' A third flip leaves Capslock on, so the next form has to read it back from the
            ' registry.
            CallPrivate(form, "Capslockage")
        End Using
        Using form As New MainForm
            form.Show()
            Assert.True(Member(form, "aKeyFrame").Capslock)
            Assert.Equal(Color.Moccasin, Member(form, "uiLblCapslock").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub SetupSavesOnlyOnOkAndMainFormTakesTheChoiceUp()
        FreshRegistry()
        Using form As New MainForm
            form.Show()
            Using aSetup As New Setup
                aSetup.Show()
                Assert.True(Member(aSetup, "uiRadioSendIt").Checked)
                Assert.True(Member(aSetup, "uiRadioClick").Checked)
                Member(aSetup, "uiRadioCopyPaste").Checked = True
                Member(aSetup, "uiRadioRollOver").Checked = True
                ' Closing without OK must leave both settings as the first start wrote them.
                aSetup.Close()
            End Using
            Assert.Equal("Send-It", ReadSetting("Method"))
            Assert.Equal("Click", ReadSetting("Input"))

            Using aSetup As New Setup
                aSetup.Show()
                Member(aSetup, "uiRadioCopyPaste").Checked = True
                Member(aSetup, "uiRadioRollOver").Checked = True
                ' PerformClick runs the OK handler, which saves both choices and closes the
                ' dialog.
                Member(aSetup, "uiButOK").PerformClick()
            End Using
            Assert.Equal("Copy-Paste", ReadSetting("Method"))
            Assert.Equal("Roll-Over", ReadSetting("Input"))

            ' RegVariables makes the open form read the settings again: Roll-Over makes the frame
            ' hover-sensitive and Copy-Paste clears MethodSendIt.
            CallPrivate(form, "RegVariables")
            Assert.True(Member(form, "aKeyFrame").RollOverSensitive)
            Assert.False(Member(form, "MethodSendIt"))
        End Using
        Using aSetup As New Setup
            aSetup.Show()
            Assert.True(Member(aSetup, "uiRadioCopyPaste").Checked)
            Assert.True(Member(aSetup, "uiRadioRollOver").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RegistreReadsBackWhatItSetAndEmptyForWhatIsMissing()
        FreshRegistry()
        ' A missing key here, and later a missing value in a key that exists, both read as an
        ' empty string.
        Assert.Equal("", ReadSetting("Method"))
        uniKode.Registre.RegValue_Set(RegRoot.HKLM, RegKey, "Method", "Send-It")
        Assert.Equal("Send-It", ReadSetting("Method"))
        Assert.Equal("", ReadSetting("Input"))
    End Sub
End Class
