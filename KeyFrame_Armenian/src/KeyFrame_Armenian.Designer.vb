Partial Class KeyFrame_Armenian
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang für die Bereinigung der Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Sie kann mit dem Windows Form Designer modifiziert werden.  
    'Die Verwendung des Code-Editors zum Modifizieren ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.KeyButton4 = New KeyButton.KeyButton
        Me.KeyButton1 = New KeyButton.KeyButton
        Me.KeyButton7 = New KeyButton.KeyButton
        Me.KeyButton11 = New KeyButton.KeyButton
        Me.KeyButton10 = New KeyButton.KeyButton
        Me.KeyButton2 = New KeyButton.KeyButton
        Me.KeyButton3 = New KeyButton.KeyButton
        Me.KeyButton5 = New KeyButton.KeyButton
        Me.KeyButton6 = New KeyButton.KeyButton
        Me.KeyButton8 = New KeyButton.KeyButton
        Me.KeyButton9 = New KeyButton.KeyButton
        Me.KeyButton12 = New KeyButton.KeyButton
        Me.KeyButton13 = New KeyButton.KeyButton
        Me.KeyButton14 = New KeyButton.KeyButton
        Me.KeyButton15 = New KeyButton.KeyButton
        Me.KeyButton16 = New KeyButton.KeyButton
        Me.KeyButton17 = New KeyButton.KeyButton
        Me.KeyButton18 = New KeyButton.KeyButton
        Me.KeyButton19 = New KeyButton.KeyButton
        Me.KeyButton20 = New KeyButton.KeyButton
        Me.KeyButton21 = New KeyButton.KeyButton
        Me.KeyButton22 = New KeyButton.KeyButton
        Me.KeyButton23 = New KeyButton.KeyButton
        Me.KeyButton24 = New KeyButton.KeyButton
        Me.KeyButton25 = New KeyButton.KeyButton
        Me.KeyButton26 = New KeyButton.KeyButton
        Me.KeyButton27 = New KeyButton.KeyButton
        Me.KeyButton28 = New KeyButton.KeyButton
        Me.KeyButton29 = New KeyButton.KeyButton
        Me.KeyButton30 = New KeyButton.KeyButton
        Me.KeyButton31 = New KeyButton.KeyButton
        Me.KeyButton32 = New KeyButton.KeyButton
        Me.KeyButton33 = New KeyButton.KeyButton
        Me.KeyButton34 = New KeyButton.KeyButton
        Me.KeyButton35 = New KeyButton.KeyButton
        Me.KeyButton36 = New KeyButton.KeyButton
        Me.KeyButton37 = New KeyButton.KeyButton
        Me.KeyButton38 = New KeyButton.KeyButton
        Me.KeyButton39 = New KeyButton.KeyButton
        Me.KeyButton40 = New KeyButton.KeyButton
        Me.KeyButton41 = New KeyButton.KeyButton
        Me.KeyButton42 = New KeyButton.KeyButton
        Me.KeyButton43 = New KeyButton.KeyButton
        Me.KeyButton44 = New KeyButton.KeyButton
        Me.KeyButton45 = New KeyButton.KeyButton
        Me.SuspendLayout()
        '
        'KeyButton4
        '
        Me.KeyButton4.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton4.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton4.KeyToolTip = ""
        Me.KeyButton4.Location = New System.Drawing.Point(134, 2)
        Me.KeyButton4.Name = "KeyButton4"
        Me.KeyButton4.RollOverSensitive = False
        Me.KeyButton4.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton4.Symbol = "4"
        Me.KeyButton4.Symbol_maj = Nothing
        Me.KeyButton4.Symbol_min = Nothing
        Me.KeyButton4.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.SymbolSpecial = ""
        Me.KeyButton4.TabIndex = 3
        '
        'KeyButton1
        '
        Me.KeyButton1.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton1.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton1.KeyToolTip = ""
        Me.KeyButton1.Location = New System.Drawing.Point(2, 2)
        Me.KeyButton1.Name = "KeyButton1"
        Me.KeyButton1.RollOverSensitive = False
        Me.KeyButton1.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton1.Symbol = "1"
        Me.KeyButton1.Symbol_maj = Nothing
        Me.KeyButton1.Symbol_min = Nothing
        Me.KeyButton1.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.SymbolSpecial = ""
        Me.KeyButton1.TabIndex = 0
        '
        'KeyButton7
        '
        Me.KeyButton7.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton7.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton7.KeyToolTip = ""
        Me.KeyButton7.Location = New System.Drawing.Point(266, 2)
        Me.KeyButton7.Name = "KeyButton7"
        Me.KeyButton7.RollOverSensitive = False
        Me.KeyButton7.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton7.Symbol = "7"
        Me.KeyButton7.Symbol_maj = Nothing
        Me.KeyButton7.Symbol_min = Nothing
        Me.KeyButton7.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.SymbolSpecial = ""
        Me.KeyButton7.TabIndex = 6
        '
        'KeyButton11
        '
        Me.KeyButton11.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton11.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton11.KeyToolTip = ""
        Me.KeyButton11.Location = New System.Drawing.Point(442, 2)
        Me.KeyButton11.Name = "KeyButton11"
        Me.KeyButton11.RollOverSensitive = False
        Me.KeyButton11.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton11.Symbol = "11"
        Me.KeyButton11.Symbol_maj = Nothing
        Me.KeyButton11.Symbol_min = Nothing
        Me.KeyButton11.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.SymbolSpecial = ""
        Me.KeyButton11.TabIndex = 10
        '
        'KeyButton10
        '
        Me.KeyButton10.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton10.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton10.KeyToolTip = ""
        Me.KeyButton10.Location = New System.Drawing.Point(398, 2)
        Me.KeyButton10.Name = "KeyButton10"
        Me.KeyButton10.RollOverSensitive = False
        Me.KeyButton10.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton10.Symbol = "10"
        Me.KeyButton10.Symbol_maj = Nothing
        Me.KeyButton10.Symbol_min = Nothing
        Me.KeyButton10.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.SymbolSpecial = ""
        Me.KeyButton10.TabIndex = 9
        '
        'KeyButton2
        '
        Me.KeyButton2.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton2.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton2.KeyToolTip = "KAW KAI - k / k - 2"
        Me.KeyButton2.Location = New System.Drawing.Point(46, 2)
        Me.KeyButton2.Name = "KeyButton2"
        Me.KeyButton2.RollOverSensitive = False
        Me.KeyButton2.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton2.Symbol = "2"
        Me.KeyButton2.Symbol_maj = Nothing
        Me.KeyButton2.Symbol_min = Nothing
        Me.KeyButton2.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.SymbolSpecial = ""
        Me.KeyButton2.TabIndex = 1
        '
        'KeyButton3
        '
        Me.KeyButton3.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton3.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton3.KeyToolTip = ""
        Me.KeyButton3.Location = New System.Drawing.Point(90, 2)
        Me.KeyButton3.Name = "KeyButton3"
        Me.KeyButton3.RollOverSensitive = False
        Me.KeyButton3.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton3.Symbol = "3"
        Me.KeyButton3.Symbol_maj = Nothing
        Me.KeyButton3.Symbol_min = Nothing
        Me.KeyButton3.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.SymbolSpecial = ""
        Me.KeyButton3.TabIndex = 2
        '
        'KeyButton5
        '
        Me.KeyButton5.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton5.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton5.KeyToolTip = ""
        Me.KeyButton5.Location = New System.Drawing.Point(178, 2)
        Me.KeyButton5.Name = "KeyButton5"
        Me.KeyButton5.RollOverSensitive = False
        Me.KeyButton5.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton5.Symbol = "5"
        Me.KeyButton5.Symbol_maj = Nothing
        Me.KeyButton5.Symbol_min = Nothing
        Me.KeyButton5.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.SymbolSpecial = ""
        Me.KeyButton5.TabIndex = 4
        '
        'KeyButton6
        '
        Me.KeyButton6.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton6.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton6.KeyToolTip = ""
        Me.KeyButton6.Location = New System.Drawing.Point(222, 2)
        Me.KeyButton6.Name = "KeyButton6"
        Me.KeyButton6.RollOverSensitive = False
        Me.KeyButton6.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton6.Symbol = "6"
        Me.KeyButton6.Symbol_maj = Nothing
        Me.KeyButton6.Symbol_min = Nothing
        Me.KeyButton6.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.SymbolSpecial = ""
        Me.KeyButton6.TabIndex = 5
        '
        'KeyButton8
        '
        Me.KeyButton8.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton8.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton8.KeyToolTip = ""
        Me.KeyButton8.Location = New System.Drawing.Point(310, 2)
        Me.KeyButton8.Name = "KeyButton8"
        Me.KeyButton8.RollOverSensitive = False
        Me.KeyButton8.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton8.Symbol = "8"
        Me.KeyButton8.Symbol_maj = Nothing
        Me.KeyButton8.Symbol_min = Nothing
        Me.KeyButton8.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.SymbolSpecial = ""
        Me.KeyButton8.TabIndex = 7
        '
        'KeyButton9
        '
        Me.KeyButton9.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton9.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton9.KeyToolTip = ""
        Me.KeyButton9.Location = New System.Drawing.Point(354, 2)
        Me.KeyButton9.Name = "KeyButton9"
        Me.KeyButton9.RollOverSensitive = False
        Me.KeyButton9.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton9.Symbol = "9"
        Me.KeyButton9.Symbol_maj = Nothing
        Me.KeyButton9.Symbol_min = Nothing
        Me.KeyButton9.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.SymbolSpecial = ""
        Me.KeyButton9.TabIndex = 8
        '
        'KeyButton12
        '
        Me.KeyButton12.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton12.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton12.KeyToolTip = ""
        Me.KeyButton12.Location = New System.Drawing.Point(486, 2)
        Me.KeyButton12.Name = "KeyButton12"
        Me.KeyButton12.RollOverSensitive = False
        Me.KeyButton12.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton12.Symbol = "12"
        Me.KeyButton12.Symbol_maj = Nothing
        Me.KeyButton12.Symbol_min = Nothing
        Me.KeyButton12.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.SymbolSpecial = ""
        Me.KeyButton12.TabIndex = 11
        '
        'KeyButton13
        '
        Me.KeyButton13.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton13.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton13.KeyToolTip = ""
        Me.KeyButton13.Location = New System.Drawing.Point(530, 2)
        Me.KeyButton13.Name = "KeyButton13"
        Me.KeyButton13.RollOverSensitive = False
        Me.KeyButton13.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton13.Symbol = "13"
        Me.KeyButton13.Symbol_maj = Nothing
        Me.KeyButton13.Symbol_min = Nothing
        Me.KeyButton13.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton13.SymbolSpecial = ""
        Me.KeyButton13.TabIndex = 12
        '
        'KeyButton14
        '
        Me.KeyButton14.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton14.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton14.KeyToolTip = ""
        Me.KeyButton14.Location = New System.Drawing.Point(574, 2)
        Me.KeyButton14.Name = "KeyButton14"
        Me.KeyButton14.RollOverSensitive = False
        Me.KeyButton14.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton14.Symbol = "14"
        Me.KeyButton14.Symbol_maj = Nothing
        Me.KeyButton14.Symbol_min = Nothing
        Me.KeyButton14.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton14.SymbolSpecial = ""
        Me.KeyButton14.TabIndex = 13
        '
        'KeyButton15
        '
        Me.KeyButton15.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton15.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton15.KeyToolTip = ""
        Me.KeyButton15.Location = New System.Drawing.Point(618, 2)
        Me.KeyButton15.Name = "KeyButton15"
        Me.KeyButton15.RollOverSensitive = False
        Me.KeyButton15.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton15.Symbol = "15"
        Me.KeyButton15.Symbol_maj = Nothing
        Me.KeyButton15.Symbol_min = Nothing
        Me.KeyButton15.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton15.SymbolSpecial = ""
        Me.KeyButton15.TabIndex = 14
        '
        'KeyButton16
        '
        Me.KeyButton16.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton16.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton16.KeyToolTip = ""
        Me.KeyButton16.Location = New System.Drawing.Point(662, 2)
        Me.KeyButton16.Name = "KeyButton16"
        Me.KeyButton16.RollOverSensitive = False
        Me.KeyButton16.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton16.Symbol = "16"
        Me.KeyButton16.Symbol_maj = Nothing
        Me.KeyButton16.Symbol_min = Nothing
        Me.KeyButton16.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton16.SymbolSpecial = ""
        Me.KeyButton16.TabIndex = 15
        '
        'KeyButton17
        '
        Me.KeyButton17.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton17.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton17.KeyToolTip = ""
        Me.KeyButton17.Location = New System.Drawing.Point(706, 2)
        Me.KeyButton17.Name = "KeyButton17"
        Me.KeyButton17.RollOverSensitive = False
        Me.KeyButton17.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton17.Symbol = "17"
        Me.KeyButton17.Symbol_maj = Nothing
        Me.KeyButton17.Symbol_min = Nothing
        Me.KeyButton17.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton17.SymbolSpecial = ""
        Me.KeyButton17.TabIndex = 16
        '
        'KeyButton18
        '
        Me.KeyButton18.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton18.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton18.KeyToolTip = ""
        Me.KeyButton18.Location = New System.Drawing.Point(750, 2)
        Me.KeyButton18.Name = "KeyButton18"
        Me.KeyButton18.RollOverSensitive = False
        Me.KeyButton18.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton18.Symbol = "18"
        Me.KeyButton18.Symbol_maj = Nothing
        Me.KeyButton18.Symbol_min = Nothing
        Me.KeyButton18.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton18.SymbolSpecial = ""
        Me.KeyButton18.TabIndex = 17
        '
        'KeyButton19
        '
        Me.KeyButton19.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton19.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton19.KeyToolTip = ""
        Me.KeyButton19.Location = New System.Drawing.Point(2, 44)
        Me.KeyButton19.Name = "KeyButton19"
        Me.KeyButton19.RollOverSensitive = False
        Me.KeyButton19.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton19.Symbol = "19"
        Me.KeyButton19.Symbol_maj = Nothing
        Me.KeyButton19.Symbol_min = Nothing
        Me.KeyButton19.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton19.SymbolSpecial = ""
        Me.KeyButton19.TabIndex = 18
        '
        'KeyButton20
        '
        Me.KeyButton20.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton20.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton20.KeyToolTip = ""
        Me.KeyButton20.Location = New System.Drawing.Point(46, 44)
        Me.KeyButton20.Name = "KeyButton20"
        Me.KeyButton20.RollOverSensitive = False
        Me.KeyButton20.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton20.Symbol = "20"
        Me.KeyButton20.Symbol_maj = Nothing
        Me.KeyButton20.Symbol_min = Nothing
        Me.KeyButton20.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton20.SymbolSpecial = ""
        Me.KeyButton20.TabIndex = 19
        '
        'KeyButton21
        '
        Me.KeyButton21.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton21.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton21.KeyToolTip = ""
        Me.KeyButton21.Location = New System.Drawing.Point(90, 44)
        Me.KeyButton21.Name = "KeyButton21"
        Me.KeyButton21.RollOverSensitive = False
        Me.KeyButton21.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton21.Symbol = "21"
        Me.KeyButton21.Symbol_maj = Nothing
        Me.KeyButton21.Symbol_min = Nothing
        Me.KeyButton21.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton21.SymbolSpecial = ""
        Me.KeyButton21.TabIndex = 20
        '
        'KeyButton22
        '
        Me.KeyButton22.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton22.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton22.KeyToolTip = ""
        Me.KeyButton22.Location = New System.Drawing.Point(134, 44)
        Me.KeyButton22.Name = "KeyButton22"
        Me.KeyButton22.RollOverSensitive = False
        Me.KeyButton22.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton22.Symbol = "22"
        Me.KeyButton22.Symbol_maj = Nothing
        Me.KeyButton22.Symbol_min = Nothing
        Me.KeyButton22.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton22.SymbolSpecial = ""
        Me.KeyButton22.TabIndex = 21
        '
        'KeyButton23
        '
        Me.KeyButton23.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton23.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton23.KeyToolTip = ""
        Me.KeyButton23.Location = New System.Drawing.Point(178, 44)
        Me.KeyButton23.Name = "KeyButton23"
        Me.KeyButton23.RollOverSensitive = False
        Me.KeyButton23.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton23.Symbol = "23"
        Me.KeyButton23.Symbol_maj = Nothing
        Me.KeyButton23.Symbol_min = Nothing
        Me.KeyButton23.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton23.SymbolSpecial = ""
        Me.KeyButton23.TabIndex = 22
        '
        'KeyButton24
        '
        Me.KeyButton24.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton24.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton24.KeyToolTip = ""
        Me.KeyButton24.Location = New System.Drawing.Point(222, 44)
        Me.KeyButton24.Name = "KeyButton24"
        Me.KeyButton24.RollOverSensitive = False
        Me.KeyButton24.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton24.Symbol = "24"
        Me.KeyButton24.Symbol_maj = Nothing
        Me.KeyButton24.Symbol_min = Nothing
        Me.KeyButton24.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton24.SymbolSpecial = ""
        Me.KeyButton24.TabIndex = 23
        '
        'KeyButton25
        '
        Me.KeyButton25.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton25.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton25.KeyToolTip = ""
        Me.KeyButton25.Location = New System.Drawing.Point(266, 44)
        Me.KeyButton25.Name = "KeyButton25"
        Me.KeyButton25.RollOverSensitive = False
        Me.KeyButton25.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton25.Symbol = "25"
        Me.KeyButton25.Symbol_maj = Nothing
        Me.KeyButton25.Symbol_min = Nothing
        Me.KeyButton25.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton25.SymbolSpecial = ""
        Me.KeyButton25.TabIndex = 24
        '
        'KeyButton26
        '
        Me.KeyButton26.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton26.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton26.KeyToolTip = ""
        Me.KeyButton26.Location = New System.Drawing.Point(310, 44)
        Me.KeyButton26.Name = "KeyButton26"
        Me.KeyButton26.RollOverSensitive = False
        Me.KeyButton26.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton26.Symbol = "26"
        Me.KeyButton26.Symbol_maj = Nothing
        Me.KeyButton26.Symbol_min = Nothing
        Me.KeyButton26.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton26.SymbolSpecial = ""
        Me.KeyButton26.TabIndex = 25
        '
        'KeyButton27
        '
        Me.KeyButton27.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton27.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton27.KeyToolTip = ""
        Me.KeyButton27.Location = New System.Drawing.Point(354, 44)
        Me.KeyButton27.Name = "KeyButton27"
        Me.KeyButton27.RollOverSensitive = False
        Me.KeyButton27.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton27.Symbol = "27"
        Me.KeyButton27.Symbol_maj = Nothing
        Me.KeyButton27.Symbol_min = Nothing
        Me.KeyButton27.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton27.SymbolSpecial = ""
        Me.KeyButton27.TabIndex = 26
        '
        'KeyButton28
        '
        Me.KeyButton28.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton28.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton28.KeyToolTip = ""
        Me.KeyButton28.Location = New System.Drawing.Point(398, 44)
        Me.KeyButton28.Name = "KeyButton28"
        Me.KeyButton28.RollOverSensitive = False
        Me.KeyButton28.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton28.Symbol = "28"
        Me.KeyButton28.Symbol_maj = Nothing
        Me.KeyButton28.Symbol_min = Nothing
        Me.KeyButton28.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton28.SymbolSpecial = ""
        Me.KeyButton28.TabIndex = 27
        '
        'KeyButton29
        '
        Me.KeyButton29.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton29.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton29.KeyToolTip = ""
        Me.KeyButton29.Location = New System.Drawing.Point(442, 44)
        Me.KeyButton29.Name = "KeyButton29"
        Me.KeyButton29.RollOverSensitive = False
        Me.KeyButton29.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton29.Symbol = "29"
        Me.KeyButton29.Symbol_maj = Nothing
        Me.KeyButton29.Symbol_min = Nothing
        Me.KeyButton29.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton29.SymbolSpecial = ""
        Me.KeyButton29.TabIndex = 28
        '
        'KeyButton30
        '
        Me.KeyButton30.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton30.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton30.KeyToolTip = ""
        Me.KeyButton30.Location = New System.Drawing.Point(486, 44)
        Me.KeyButton30.Name = "KeyButton30"
        Me.KeyButton30.RollOverSensitive = False
        Me.KeyButton30.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton30.Symbol = "30"
        Me.KeyButton30.Symbol_maj = Nothing
        Me.KeyButton30.Symbol_min = Nothing
        Me.KeyButton30.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton30.SymbolSpecial = ""
        Me.KeyButton30.TabIndex = 29
        '
        'KeyButton31
        '
        Me.KeyButton31.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton31.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton31.KeyToolTip = ""
        Me.KeyButton31.Location = New System.Drawing.Point(530, 44)
        Me.KeyButton31.Name = "KeyButton31"
        Me.KeyButton31.RollOverSensitive = False
        Me.KeyButton31.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton31.Symbol = "31"
        Me.KeyButton31.Symbol_maj = Nothing
        Me.KeyButton31.Symbol_min = Nothing
        Me.KeyButton31.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton31.SymbolSpecial = ""
        Me.KeyButton31.TabIndex = 30
        '
        'KeyButton32
        '
        Me.KeyButton32.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton32.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton32.KeyToolTip = ""
        Me.KeyButton32.Location = New System.Drawing.Point(574, 44)
        Me.KeyButton32.Name = "KeyButton32"
        Me.KeyButton32.RollOverSensitive = False
        Me.KeyButton32.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton32.Symbol = "32"
        Me.KeyButton32.Symbol_maj = Nothing
        Me.KeyButton32.Symbol_min = Nothing
        Me.KeyButton32.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton32.SymbolSpecial = ""
        Me.KeyButton32.TabIndex = 31
        '
        'KeyButton33
        '
        Me.KeyButton33.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton33.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton33.KeyToolTip = ""
        Me.KeyButton33.Location = New System.Drawing.Point(618, 44)
        Me.KeyButton33.Name = "KeyButton33"
        Me.KeyButton33.RollOverSensitive = False
        Me.KeyButton33.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton33.Symbol = "33"
        Me.KeyButton33.Symbol_maj = Nothing
        Me.KeyButton33.Symbol_min = Nothing
        Me.KeyButton33.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton33.SymbolSpecial = ""
        Me.KeyButton33.TabIndex = 32
        '
        'KeyButton34
        '
        Me.KeyButton34.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton34.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton34.KeyToolTip = ""
        Me.KeyButton34.Location = New System.Drawing.Point(662, 44)
        Me.KeyButton34.Name = "KeyButton34"
        Me.KeyButton34.RollOverSensitive = False
        Me.KeyButton34.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton34.Symbol = "34"
        Me.KeyButton34.Symbol_maj = Nothing
        Me.KeyButton34.Symbol_min = Nothing
        Me.KeyButton34.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton34.SymbolSpecial = ""
        Me.KeyButton34.TabIndex = 33
        '
        'KeyButton35
        '
        Me.KeyButton35.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton35.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton35.KeyToolTip = ""
        Me.KeyButton35.Location = New System.Drawing.Point(706, 44)
        Me.KeyButton35.Name = "KeyButton35"
        Me.KeyButton35.RollOverSensitive = False
        Me.KeyButton35.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton35.Symbol = "35"
        Me.KeyButton35.Symbol_maj = Nothing
        Me.KeyButton35.Symbol_min = Nothing
        Me.KeyButton35.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton35.SymbolSpecial = ""
        Me.KeyButton35.TabIndex = 34
        '
        'KeyButton36
        '
        Me.KeyButton36.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton36.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton36.KeyToolTip = ""
        Me.KeyButton36.Location = New System.Drawing.Point(750, 44)
        Me.KeyButton36.Name = "KeyButton36"
        Me.KeyButton36.RollOverSensitive = False
        Me.KeyButton36.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton36.Symbol = "36"
        Me.KeyButton36.Symbol_maj = Nothing
        Me.KeyButton36.Symbol_min = Nothing
        Me.KeyButton36.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton36.SymbolSpecial = ""
        Me.KeyButton36.TabIndex = 36
        '
        'KeyButton37
        '
        Me.KeyButton37.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton37.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton37.KeyToolTip = ""
        Me.KeyButton37.Location = New System.Drawing.Point(2, 86)
        Me.KeyButton37.Name = "KeyButton37"
        Me.KeyButton37.RollOverSensitive = False
        Me.KeyButton37.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton37.Symbol = "37"
        Me.KeyButton37.Symbol_maj = Nothing
        Me.KeyButton37.Symbol_min = Nothing
        Me.KeyButton37.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton37.SymbolSpecial = ""
        Me.KeyButton37.TabIndex = 37
        '
        'KeyButton38
        '
        Me.KeyButton38.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton38.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton38.KeyToolTip = ""
        Me.KeyButton38.Location = New System.Drawing.Point(46, 86)
        Me.KeyButton38.Name = "KeyButton38"
        Me.KeyButton38.RollOverSensitive = False
        Me.KeyButton38.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton38.Symbol = "38"
        Me.KeyButton38.Symbol_maj = Nothing
        Me.KeyButton38.Symbol_min = Nothing
        Me.KeyButton38.SymbolFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton38.SymbolSpecial = ""
        Me.KeyButton38.TabIndex = 38
        '
        'KeyButton39
        '
        Me.KeyButton39.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton39.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton39.KeyToolTip = ""
        Me.KeyButton39.Location = New System.Drawing.Point(90, 86)
        Me.KeyButton39.Name = "KeyButton39"
        Me.KeyButton39.RollOverSensitive = False
        Me.KeyButton39.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton39.Symbol = "39"
        Me.KeyButton39.Symbol_maj = Nothing
        Me.KeyButton39.Symbol_min = Nothing
        Me.KeyButton39.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton39.SymbolSpecial = ""
        Me.KeyButton39.TabIndex = 39
        '
        'KeyButton40
        '
        Me.KeyButton40.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton40.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton40.KeyToolTip = ""
        Me.KeyButton40.Location = New System.Drawing.Point(134, 86)
        Me.KeyButton40.Name = "KeyButton40"
        Me.KeyButton40.RollOverSensitive = False
        Me.KeyButton40.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton40.Symbol = "40"
        Me.KeyButton40.Symbol_maj = Nothing
        Me.KeyButton40.Symbol_min = Nothing
        Me.KeyButton40.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton40.SymbolSpecial = ""
        Me.KeyButton40.TabIndex = 40
        '
        'KeyButton41
        '
        Me.KeyButton41.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton41.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton41.KeyToolTip = ""
        Me.KeyButton41.Location = New System.Drawing.Point(178, 86)
        Me.KeyButton41.Name = "KeyButton41"
        Me.KeyButton41.RollOverSensitive = False
        Me.KeyButton41.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton41.Symbol = "41"
        Me.KeyButton41.Symbol_maj = Nothing
        Me.KeyButton41.Symbol_min = Nothing
        Me.KeyButton41.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton41.SymbolSpecial = ""
        Me.KeyButton41.TabIndex = 41
        '
        'KeyButton42
        '
        Me.KeyButton42.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton42.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton42.KeyToolTip = ""
        Me.KeyButton42.Location = New System.Drawing.Point(222, 86)
        Me.KeyButton42.Name = "KeyButton42"
        Me.KeyButton42.RollOverSensitive = False
        Me.KeyButton42.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton42.Symbol = "42"
        Me.KeyButton42.Symbol_maj = Nothing
        Me.KeyButton42.Symbol_min = Nothing
        Me.KeyButton42.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton42.SymbolSpecial = ""
        Me.KeyButton42.TabIndex = 42
        '
        'KeyButton43
        '
        Me.KeyButton43.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton43.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton43.KeyToolTip = ""
        Me.KeyButton43.Location = New System.Drawing.Point(266, 86)
        Me.KeyButton43.Name = "KeyButton43"
        Me.KeyButton43.RollOverSensitive = False
        Me.KeyButton43.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton43.Symbol = "43"
        Me.KeyButton43.Symbol_maj = Nothing
        Me.KeyButton43.Symbol_min = Nothing
        Me.KeyButton43.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton43.SymbolSpecial = ""
        Me.KeyButton43.TabIndex = 43
        '
        'KeyButton44
        '
        Me.KeyButton44.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton44.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton44.KeyToolTip = ""
        Me.KeyButton44.Location = New System.Drawing.Point(310, 86)
        Me.KeyButton44.Name = "KeyButton44"
        Me.KeyButton44.RollOverSensitive = False
        Me.KeyButton44.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton44.Symbol = "44"
        Me.KeyButton44.Symbol_maj = Nothing
        Me.KeyButton44.Symbol_min = Nothing
        Me.KeyButton44.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton44.SymbolSpecial = ""
        Me.KeyButton44.TabIndex = 44
        '
        'KeyButton45
        '
        Me.KeyButton45.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton45.KeybuttonBackColor = System.Drawing.Color.LemonChiffon
        Me.KeyButton45.KeyToolTip = ""
        Me.KeyButton45.Location = New System.Drawing.Point(354, 86)
        Me.KeyButton45.Name = "KeyButton45"
        Me.KeyButton45.RollOverSensitive = False
        Me.KeyButton45.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton45.Symbol = "44"
        Me.KeyButton45.Symbol_maj = Nothing
        Me.KeyButton45.Symbol_min = Nothing
        Me.KeyButton45.SymbolFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton45.SymbolSpecial = ""
        Me.KeyButton45.TabIndex = 45
        '
        'KeyFrame_Armenian
        '
        Me.Controls.Add(Me.KeyButton45)
        Me.Controls.Add(Me.KeyButton1)
        Me.Controls.Add(Me.KeyButton44)
        Me.Controls.Add(Me.KeyButton43)
        Me.Controls.Add(Me.KeyButton42)
        Me.Controls.Add(Me.KeyButton41)
        Me.Controls.Add(Me.KeyButton40)
        Me.Controls.Add(Me.KeyButton39)
        Me.Controls.Add(Me.KeyButton38)
        Me.Controls.Add(Me.KeyButton37)
        Me.Controls.Add(Me.KeyButton36)
        Me.Controls.Add(Me.KeyButton35)
        Me.Controls.Add(Me.KeyButton34)
        Me.Controls.Add(Me.KeyButton33)
        Me.Controls.Add(Me.KeyButton32)
        Me.Controls.Add(Me.KeyButton31)
        Me.Controls.Add(Me.KeyButton30)
        Me.Controls.Add(Me.KeyButton29)
        Me.Controls.Add(Me.KeyButton28)
        Me.Controls.Add(Me.KeyButton27)
        Me.Controls.Add(Me.KeyButton26)
        Me.Controls.Add(Me.KeyButton25)
        Me.Controls.Add(Me.KeyButton24)
        Me.Controls.Add(Me.KeyButton23)
        Me.Controls.Add(Me.KeyButton22)
        Me.Controls.Add(Me.KeyButton21)
        Me.Controls.Add(Me.KeyButton20)
        Me.Controls.Add(Me.KeyButton19)
        Me.Controls.Add(Me.KeyButton18)
        Me.Controls.Add(Me.KeyButton17)
        Me.Controls.Add(Me.KeyButton16)
        Me.Controls.Add(Me.KeyButton15)
        Me.Controls.Add(Me.KeyButton14)
        Me.Controls.Add(Me.KeyButton13)
        Me.Controls.Add(Me.KeyButton12)
        Me.Controls.Add(Me.KeyButton9)
        Me.Controls.Add(Me.KeyButton8)
        Me.Controls.Add(Me.KeyButton6)
        Me.Controls.Add(Me.KeyButton5)
        Me.Controls.Add(Me.KeyButton3)
        Me.Controls.Add(Me.KeyButton2)
        Me.Controls.Add(Me.KeyButton10)
        Me.Controls.Add(Me.KeyButton11)
        Me.Controls.Add(Me.KeyButton7)
        Me.Controls.Add(Me.KeyButton4)
        Me.Name = "KeyFrame_Armenian"
        Me.Size = New System.Drawing.Size(796, 130)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KeyButton14 As KeyButton.KeyButton
    Friend WithEvents KeyButton13 As KeyButton.KeyButton
    Friend WithEvents KeyButton12 As KeyButton.KeyButton
    Friend WithEvents KeyButton9 As KeyButton.KeyButton
    Friend WithEvents KeyButton16 As KeyButton.KeyButton
    Friend WithEvents KeyButton17 As KeyButton.KeyButton
    Friend WithEvents KeyButton8 As KeyButton.KeyButton
    Friend WithEvents KeyButton6 As KeyButton.KeyButton
    Friend WithEvents KeyButton5 As KeyButton.KeyButton
    Friend WithEvents KeyButton3 As KeyButton.KeyButton
    Friend WithEvents KeyButton2 As KeyButton.KeyButton
    Friend WithEvents KeyButton11 As KeyButton.KeyButton
    Friend WithEvents KeyButton7 As KeyButton.KeyButton
    Friend WithEvents KeyButton4 As KeyButton.KeyButton
    Friend WithEvents KeyButton1 As KeyButton.KeyButton
    Friend WithEvents KeyButton18 As KeyButton.KeyButton
    Friend WithEvents KeyButton19 As KeyButton.KeyButton
    Friend WithEvents ToolTipButton1 As KeyButton.KeyButton
    Friend WithEvents KeyButton20 As KeyButton.KeyButton
    Friend WithEvents KeyButton21 As KeyButton.KeyButton
    Friend WithEvents KeyButton10 As KeyButton.KeyButton
    Friend WithEvents KeyButton22 As KeyButton.KeyButton
    Friend WithEvents KeyButton23 As KeyButton.KeyButton
    Friend WithEvents KeyButton24 As KeyButton.KeyButton
    Friend WithEvents KeyButton25 As KeyButton.KeyButton
    Friend WithEvents KeyButton26 As KeyButton.KeyButton
    Friend WithEvents KeyButton45 As KeyButton.KeyButton
    Friend WithEvents KeyButton27 As KeyButton.KeyButton
    Friend WithEvents KeyButton28 As KeyButton.KeyButton
    Friend WithEvents KeyButton29 As KeyButton.KeyButton
    Friend WithEvents KeyButton44 As KeyButton.KeyButton
    Friend WithEvents KeyButton30 As KeyButton.KeyButton
    Friend WithEvents KeyButton31 As KeyButton.KeyButton
    Friend WithEvents KeyButton32 As KeyButton.KeyButton
    Friend WithEvents KeyButton33 As KeyButton.KeyButton
    Friend WithEvents KeyButton34 As KeyButton.KeyButton
    Friend WithEvents KeyButton35 As KeyButton.KeyButton
    Friend WithEvents KeyButton36 As KeyButton.KeyButton
    Friend WithEvents KeyButton15 As KeyButton.KeyButton
    Friend WithEvents KeyButton37 As KeyButton.KeyButton
    Friend WithEvents KeyButton43 As KeyButton.KeyButton
    Friend WithEvents KeyButton38 As KeyButton.KeyButton
    Friend WithEvents KeyButton39 As KeyButton.KeyButton
    Friend WithEvents KeyButton40 As KeyButton.KeyButton
    Friend WithEvents KeyButton41 As KeyButton.KeyButton
    Friend WithEvents KeyButton42 As KeyButton.KeyButton

End Class
