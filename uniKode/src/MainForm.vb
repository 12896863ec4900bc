' Main window of an on-screen keyboard that types Armenian characters into whichever other window
' the user is working in. The form is created so that clicking it does not activate it, and if it
' is activated anyway it hands the foreground back to the last other window recorded on mouse
' move. Symbols from the key frame and the punctuation labels go through SendText or MySendKey.
' These either emit keystrokes through the VB6 SendKeys support or paste through the clipboard
' with a simulated Ctrl+V. The send method, click-or-hover input and caps lock are read from the
' registry on load and again after the setup dialog closes.
Option Strict Off
Option Explicit On 
Imports KeyButton
Imports System.Windows.Forms
Imports System.Drawing     ' This is needed for the point structure.
Partial Public Class MainForm

    ''' <summary>
    ''' Matches the Win32 rectangle that the WM_MOVING LParam points to, so the field order Left,
    ''' Top, Right, Bottom must stay as it is for PtrToStructure to read it correctly.
    ''' </summary>
    Private Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

#Region "API Declarations & Constants"

    ''' <summary>
    ''' Extended window style that keeps the form from becoming the foreground window when clicked,
    ''' so keystrokes still reach the target window.
    ''' </summary>
    Const WS_EX_NOACTIVATE% = &H8000000
    ''' <summary>
    ''' Message sent repeatedly while the user drags the window.
    ''' </summary>
    Const WM_MOVING = &H216
    Private Declare Function BringWindowToTop% Lib "user32" (ByVal hWnd%)
    Private Declare Function GetForegroundWindow% Lib "user32" ()
    Private Declare Function SetForegroundWindow% Lib "user32" (ByVal hWnd%)
    Public Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)

    ''' <summary>
    ''' keybd_event flag marking a key release; a flags value of 0 means a key press.
    ''' </summary>
    Const KEYEVENTF_KEYUP = &H2
    Const VK_CONTROL = &H11

    Const VK_V = &H56

    ''' <summary>
    ''' True sends every symbol as keystrokes; False pastes ordinary symbols through the clipboard.
    ''' RegVariables sets it from the registry.
    ''' </summary>
    Dim MethodSendIt As Boolean = True

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Windows reads these parameters only when the handle is created, so the no-activate style is
    ''' applied once, at creation.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim Params As CreateParams = MyBase.CreateParams
            With Params
                .ExStyle = .ExStyle Or WS_EX_NOACTIVATE
            End With
            Return Params

        End Get
    End Property

    ''' <summary>
    ''' On WM_MOVING the proposed rectangle is read and the form is placed at its top-left corner,
    ''' so the form follows the drag while it is in progress. The message is then still passed to
    ''' the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Dim lpRect As New RECT                ' For use in getting desktop dimensions
        If m.Msg = WM_MOVING Then
            lpRect = CType(System.Runtime.InteropServices.Marshal.PtrToStructure(m.LParam, GetType(RECT)), RECT)
            Me.Location = New Point(lpRect.Left, lpRect.Top)      ' New location
        End If
        MyBase.WndProc(m)

    End Sub
    Private Sub uiLblVersion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles uiLblVersion.LinkClicked
        Process.Start("iexplore.exe", "http://solmeza.com/armenia/index.html")
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegistryStuff()
    End Sub
    ''' <summary>
    ''' A marker value written on first run makes the defaults (Send-It, Click) and the welcome page
    ''' happen only once. Settings are then loaded on every start.
    ''' </summary>
    Private Sub RegistryStuff()


        If Registre.RegValue_Read(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Installation-1.00") <> "True" Then
            Registre.RegValue_Set(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Installation-1.00", "True")
            Registre.RegValue_Set(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Method", "Send-It")
            Registre.RegValue_Set(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Input", "Click")

            Process.Start("iexplore.exe", "http://solmeza.com/armenia/thankyou_unikode_armenian.html")
        End If
        RegVariables()

    End Sub
    Private Sub RegVariables()
        ' Any Method value other than exactly "Send-It" selects clipboard pasting.
        If Registre.RegValue_Read(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Method") <> "Send-It" Then MethodSendIt = False Else MethodSendIt = True
        ' Any Input value other than exactly "Click" turns on hover input.
        If Registre.RegValue_Read(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Input") <> "Click" Then aKeyFrame.RollOverSensitive = True Else aKeyFrame.RollOverSensitive = False
        ' Only the lowercase "true" that Capslockage writes turns caps on. Moccasin marks the on
        ' state and PapayaWhip the off state.
        Select Case Registre.RegValue_Read(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Capslock")

            Case "true"
                aKeyFrame.Capslock = True
                uiLblCapslock.BackColor = Color.Moccasin

            Case Else
                aKeyFrame.Capslock = False
                uiLblCapslock.BackColor = Color.PapayaWhip
        End Select

    End Sub

    ''' <summary>
    ''' Handle of the last foreground window that is not this form. It stays zero until the first
    ''' mouse move records one.
    ''' </summary>
    Private PriorHwnd%
    ''' <summary>
    ''' Sampled on each mouse move over the form or version label. Because the form does not take
    ''' activation, the foreground window at that moment is the user's target.
    ''' </summary>
    Private Sub GetPriorHwnd(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, uiLblVersion.MouseMove
        Dim hWnd% = GetForegroundWindow()
        If hWnd <> 0 And hWnd <> Me.Handle.ToInt32() Then
            PriorHwnd = hWnd            ' Save the last window that was active (not a windows form)
        End If
    End Sub
    Private Sub uiLbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblButEnter.Click, uiLblButSpace.Click, uiLblButBack.Click, uiLblDot.Click, uiLblKoma.Click, uiDotExclam.Click, uiLbl2Dot.Click, uiLblQuestion.Click, uiLblKomaDot.Click, uiTextBoxArmenianPoint.Click
        ' Clicks send only in click mode. In hover mode, MouseHover sends instead, so a key is not
        ' sent twice. The "։" box sends on MouseDown in both modes, so its click sends nothing more.
        If aKeyFrame.RollOverSensitive = False And sender IsNot uiTextBoxArmenianPoint Then
            MySendKey(sender.text)
        End If

    End Sub
    ''' <summary>
    ''' Highlights the pressed key. The Armenian full stop box and its key button send on press in
    ''' both input modes, and the box's colour is reset at once.
    ''' </summary>
    Private Sub NewButt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblButEnter.MouseDown, uiLblButSpace.MouseDown, uiLblButBack.MouseDown, uiLblDot.MouseDown, uiLblKoma.MouseDown, uiDotExclam.MouseDown, uiLbl2Dot.MouseDown, uiLblQuestion.MouseDown, uiLblKomaDot.MouseDown, uiTextBoxArmenianPoint.MouseDown, Keybutton_ArmenianPoint.MouseDown
        sender.BackColor = Color.Azure
        If sender.name = "uiTextBoxArmenianPoint" Or sender.name = "Keybutton_ArmenianPoint" Then MySendKey("։") : uiTextBoxArmenianPoint.BackColor = Color.LemonChiffon
    End Sub

    ''' <summary>
    ''' Restores the normal key colour on release; MouseLeave below does the same when the pointer
    ''' leaves mid-press.
    ''' </summary>
    Private Sub NewButt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblButEnter.MouseUp, uiLblButSpace.MouseUp, uiLblButBack.MouseUp, uiLblDot.MouseUp, uiLblKoma.MouseUp, uiDotExclam.MouseUp, uiLbl2Dot.MouseUp, uiLblQuestion.MouseUp, uiLblKomaDot.MouseUp
        sender.backcolor = Color.LemonChiffon

    End Sub
    Private Sub NewButt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblButEnter.MouseLeave, uiLblButSpace.MouseLeave, uiLblButBack.MouseLeave, uiLblDot.MouseLeave, uiLblKoma.MouseLeave, uiDotExclam.MouseLeave, uiLbl2Dot.MouseLeave, uiLblQuestion.MouseLeave, uiLblKomaDot.MouseLeave
        sender.backcolor = Color.LemonChiffon
    End Sub
    ''' <summary>
    ''' Hover mode only. MouseHover is raised once per entry into a control, so resting on a key
    ''' sends one character, and the pointer must leave and re-enter to repeat it.
    ''' </summary>
    Private Sub NewButt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblButEnter.MouseHover, uiLblButSpace.MouseHover, uiLblButBack.MouseHover, uiLblDot.MouseHover, uiLblKoma.MouseHover, uiDotExclam.MouseHover, uiLbl2Dot.MouseHover, uiLblQuestion.MouseHover, uiLblKomaDot.MouseHover
        If aKeyFrame.RollOverSensitive = True Then
            sender.backcolor = Color.Azure
            MySendKey(sender.text)

        End If
    End Sub

    ''' <summary>
    ''' Label captions "Enter", "Space" and "Back" become SendKeys codes; for example "Space"
    ''' becomes " ". Any other text is passed as is, so SendKeys special characters in it are read
    ''' as codes.
    ''' </summary>
    Private Sub MySendKey(ByVal Text As String)
        Select Case Text
            Case "Enter"
                Text = "{Enter}"
            Case "Space"
                Text = " "
            Case "Back"
                Text = "{BackSpace}"
        End Select
        ' With Wait set to False, the call returns without waiting for the target to process the
        ' keys.
        Microsoft.VisualBasic.Compatibility.VB6.Support.SendKeys(Text, False)

    End Sub


    Private Sub letinfront()
        SetForegroundWindow(PriorHwnd)
        BringWindowToTop(PriorHwnd)
    End Sub

    ''' <summary>
    ''' In paste mode the three named keys still go as keystrokes, because pasting would insert the
    ''' word itself, for example "Enter" as text.
    ''' </summary>
    Private Sub SendText(ByVal Text As String)
        If MethodSendIt = True Then MySendKey(Text) : Exit Sub


        Select Case Text
            Case "Enter", "Space", "Back"

                MySendKey(Text)

            Case Else


                SendByCopyPaste(Text)
        End Select


    End Sub


    ''' <summary>
    ''' Replaces the clipboard contents, then synthesizes Ctrl+V into the foreground window. The
    ''' paste depends on Ctrl already being down when V is pressed.
    ''' </summary>
    Private Sub SendByCopyPaste(ByVal Text As String)
        System.Windows.Forms.Clipboard.SetDataObject(Text)
        keybd_event(VK_CONTROL, 0, 0, 0)
        keybd_event(VK_V, 0, 0, 0)
        keybd_event(VK_CONTROL, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_V, 0, KEYEVENTF_KEYUP, 0)

    End Sub

    ''' <summary>
    ''' The key frame raises KeyPressed on click and RollOver on hover, and both handlers send its
    ''' current Symbol.
    ''' </summary>
    Private Sub KeyFrame_KeyPressed() Handles aKeyFrame.KeyPressed
        SendText(aKeyFrame.Symbol)
    End Sub
    ''' <summary>
    ''' The dialog is modal; settings are re-read after it closes so that changes apply without a
    ''' restart.
    ''' </summary>
    Private Sub uiLblSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblSetup.Click

        Dim aSetup As New Setup
        aSetup.ShowDialog()
        aSetup.Dispose()
        RegVariables()
    End Sub

    ''' <summary>
    ''' Any activation immediately hands the foreground back to the recorded target window.
    ''' </summary>
    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        letinfront()
    End Sub

    Private Sub KeyFrame_RollOver() Handles aKeyFrame.RollOver
        SendText(aKeyFrame.Symbol)
    End Sub

    Private Sub uiLinkLabel_TV_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles uiLinkLabel_TV.LinkClicked
        Process.Start("iexplore.exe", "http://solmeza.com/armenia/armenian_tv.html")
    End Sub

    Private Sub uiLinkLabel_Radio_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles uiLinkLabel_Radio.LinkClicked
        Process.Start("iexplore.exe", "http://solmeza.com/armenia/armenian_radio.html")
    End Sub

    Private Sub uiLblCapslock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblCapslock.Click
        Capslockage()
    End Sub
    ''' <summary>
    ''' Toggles caps lock and stores it as lowercase "true" or "false", the form RegVariables
    ''' checks, then updates the colour.
    ''' </summary>
    Private Sub Capslockage()
        aKeyFrame.Capslock = Not aKeyFrame.Capslock
        Registre.RegValue_Set(RegRoot.HKLM, "SOFTWARE\solmeza\uniKode for Armenian\", "Capslock", IIf(aKeyFrame.Capslock, "true", "false"))
        If aKeyFrame.Capslock Then
            uiLblCapslock.BackColor = Color.Moccasin
        Else
            uiLblCapslock.BackColor = Color.PapayaWhip
        End If
    End Sub

    ''' <summary>
    ''' Brings the text box over the button so that later presses land on the box, which sends on
    ''' MouseDown.
    ''' </summary>
    Private Sub Keybutton_ArmenianPoint_ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles Keybutton_ArmenianPoint.ButtonClick
        MySendKey("։")
        uiTextBoxArmenianPoint.BringToFront()
        uiTextBoxArmenianPoint.BackColor = Color.LemonChiffon

    End Sub


    ''' <summary>
    ''' Disabling a focused control makes Windows Forms move focus elsewhere, so re-enabling it
    ''' leaves the box without focus.
    ''' </summary>
    Private Sub uiTextBoxArmenianPoint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiTextBoxArmenianPoint.GotFocus
        With uiTextBoxArmenianPoint
            .Enabled = False
            .Enabled = True
            .BringToFront()
            .BackColor = Color.LemonChiffon
        End With
    End Sub

    ''' <summary>
    ''' In hover mode, hovering over the caps label toggles it once per entry, just as a click does
    ''' in click mode.
    ''' </summary>
    Private Sub uiLblCapslock_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblCapslock.MouseHover
        If aKeyFrame.RollOverSensitive Then Capslockage()
    End Sub
End Class
