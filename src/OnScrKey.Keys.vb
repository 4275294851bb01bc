' Turns clicks on the on-screen key buttons into events carrying a key string, and keeps the key
' labels and modifier state in step with the selected layout. Character keys raise their own osk
' event with their current label, escaping a few characters in SendKeys brace notation, while
' Backspace, Tab, Enter and space send fixed strings. Modifier keys route their label text to
' KeyCommand. KeyCommand sets the shift, caps, AltGR and CtrlGR flags and asks LanguageKeyLayout
' for the layout of ComboBox1's text and MyFirstLanguage. It then runs SetKeybord to copy nkey
' into the labels and GuiActiveBut to paint the modifier keys. Load picks the first language from
' toolSetting and starts in the Normal layout.
Imports ModelUtilitys.Utilitys
Imports AlvodorEngine.keyEvents
Imports AlvodorEngine.SLanaStatic

Imports ModelPhonetic


Partial Friend Class OnScrKey
    Inherits System.Windows.Forms.UserControl

#Region "Events"

#End Region

    ''' <summary>
    ''' Character keys send their current label, so what they send follows the layout that
    ''' SetKeybord last applied. keyText is shared by all keys and is overwritten on every click.
    ''' </summary>
    Private Sub key1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key1.Click
        keyText = key1.Text
        ' In SendKeys notation a bare ~ stands for Enter, so the label "~" is sent as "{~}" to
        ' produce the character itself; other labels on this key go out unchanged.
        If key1.Text = "~" Then

            RaiseEvent osk1("{~}")
        Else
            RaiseEvent osk1(keyText)
        End If

    End Sub
    Private Sub OnScrKey_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chOnTop.Checked = True
        RaiseEvent OntopOk(True)
        ' If the setting is none of the three names, MyFirstLanguage keeps whatever value it
        ' already had.
        If toolSetting.toolCurrentLanguage = "Sinhala" Then
            MyFirstLanguage = nlanguages.si
        ElseIf toolSetting.toolCurrentLanguage = "English" Then
            MyFirstLanguage = nlanguages.En
        ElseIf toolSetting.toolCurrentLanguage = "Tamil" Then
            MyFirstLanguage = nlanguages.Ta
        End If
        ' This runs after MyFirstLanguage is set, because KeyCommand hands MyFirstLanguage to
        ' LanguageKeyLayout. It also clears every modifier flag and refills all key labels, so the
        ' labels set in the designer are replaced when the control loads.
        KeyCommand("Normal")
    End Sub
    Private Sub key2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key2.Click
        keyText = key2.Text
        RaiseEvent osk2(keyText)
    End Sub

    ''' <summary>
    ''' Backspace, Tab (key28), Enter (key29) and space (key58) send fixed strings. The labels
    ''' SetKeybord writes onto these keys only change what is shown, not what is sent.
    ''' </summary>
    Private Sub key14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key14.Click
        RaiseEvent osk14("{Backspace}")
    End Sub

    Private Sub key58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key58.Click
        RaiseEvent osk58(" ")
    End Sub


    Private Sub key3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key3.Click
        keyText = key3.Text
        RaiseEvent osk3(keyText)
    End Sub

    Private Sub key4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key4.Click
        keyText = key4.Text
        RaiseEvent osk4(keyText)
    End Sub

    Private Sub key5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key5.Click
        keyText = key5.Text
        RaiseEvent osk5(keyText)
    End Sub

    Private Sub key6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key6.Click
        keyText = key6.Text
        ' % is the Alt prefix in SendKeys notation, so it is wrapped in braces to send the literal
        ' character. The same holds for ^ (Ctrl) on key7 and + (Shift) on key13.
        If key6.Text = "%" Then
            RaiseEvent osk6("{%}")
        Else
            RaiseEvent osk6(keyText)
        End If

    End Sub

    Private Sub key7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key7.Click
        keyText = key7.Text
        If key7.Text = "^" Then
            RaiseEvent osk7("{^}")

        Else
            RaiseEvent osk7(keyText)
        End If

    End Sub

    Private Sub key8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key8.Click
        ' A label of "&&" shows as a single ampersand on a control that treats & as a mnemonic
        ' marker. The label is therefore turned back into the one character "&" before it is sent,
        ' and it is not brace-wrapped.
        If key8.Text = "&&" Then
            keyText = "&"
        Else
            keyText = key8.Text
        End If

        RaiseEvent osk8(keyText)
    End Sub

    Private Sub key9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key9.Click
        keyText = key9.Text
        RaiseEvent osk9(keyText)
    End Sub

    Private Sub key10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key10.Click
        keyText = key10.Text
        ' Parentheses group keys in SendKeys notation, so "(" here and ")" on key11 are sent
        ' brace-wrapped.
        If key10.Text = "(" Then
            RaiseEvent osk10("{(}")
        Else
            RaiseEvent osk10(keyText)
        End If


    End Sub

    Private Sub key11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key11.Click
        keyText = key11.Text
        If key11.Text = ")" Then
            RaiseEvent osk11("{)}")
        Else
            RaiseEvent osk11(keyText)
        End If
    End Sub

    Private Sub key12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key12.Click
        keyText = key12.Text
        RaiseEvent osk12(keyText)
    End Sub

    Private Sub key13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key13.Click
        ' Unlike the other escaping handlers, the "+" branch does not write keyText. After a "+"
        ' click, keyText still holds the previous key's text.
        If key13.Text = "+" Then
            RaiseEvent osk13("{+}")
        Else
            keyText = key13.Text
            RaiseEvent osk13(keyText)
        End If
    End Sub


    Private Sub key15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key15.Click
        keyText = key15.Text
        RaiseEvent osk15(keyText)
    End Sub

    Private Sub key16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key16.Click
        keyText = key16.Text
        ' Braces are the escape characters themselves, so "}" is sent as "{}}" and, on key17, "{"
        ' as "{{}".
        If key16.Text = "}" Then
            RaiseEvent osk16("{}}")
        Else
            RaiseEvent osk16(keyText)
        End If

    End Sub

    Private Sub key17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key17.Click
        keyText = key17.Text
        If key17.Text = "{" Then
            RaiseEvent osk17("{{}")
        Else
            RaiseEvent osk17(keyText)
        End If
    End Sub

    Private Sub key18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key18.Click
        keyText = key18.Text
        RaiseEvent osk18(keyText)
    End Sub

    Private Sub key19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key19.Click
        keyText = key19.Text
        RaiseEvent osk19(keyText)
    End Sub

    Private Sub key20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key20.Click
        keyText = key20.Text
        RaiseEvent osk20(keyText)
    End Sub

    Private Sub key21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key21.Click
        keyText = key21.Text
        RaiseEvent osk21(keyText)
    End Sub

    Private Sub key22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key22.Click
        keyText = key22.Text
        RaiseEvent osk22(keyText)
    End Sub

    Private Sub key23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key23.Click
        keyText = key23.Text
        RaiseEvent osk23(keyText)
    End Sub

    Private Sub key24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key24.Click
        keyText = key24.Text
        RaiseEvent osk24(keyText)
    End Sub

    Private Sub key25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key25.Click
        keyText = key25.Text
        RaiseEvent osk25(keyText)
    End Sub

    Private Sub key26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key26.Click
        keyText = key26.Text
        RaiseEvent osk26(keyText)
    End Sub

    Private Sub key27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key27.Click
        keyText = key27.Text
        RaiseEvent osk27(keyText)
    End Sub

    Private Sub key28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key28.Click
        RaiseEvent osk28("{Tab}")
    End Sub

    Private Sub key29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key29.Click
        RaiseEvent osk29("{Enter}")
    End Sub

    Private Sub key30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key30.Click
        keyText = key30.Text
        RaiseEvent osk30(keyText)
    End Sub

    Private Sub key31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key31.Click
        keyText = key31.Text
        RaiseEvent osk31(keyText)
    End Sub

    Private Sub key32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key32.Click
        keyText = key32.Text
        RaiseEvent osk32(keyText)
    End Sub

    Private Sub key33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key33.Click
        keyText = key33.Text
        RaiseEvent osk33(keyText)
    End Sub

    Private Sub key34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key34.Click
        keyText = key34.Text
        RaiseEvent osk34(keyText)
    End Sub

    Private Sub key35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key35.Click
        keyText = key35.Text
        RaiseEvent osk35(keyText)
    End Sub

    Private Sub key36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key36.Click
        keyText = key36.Text
        RaiseEvent osk36(keyText)
    End Sub

    Private Sub key37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key37.Click
        keyText = key37.Text
        RaiseEvent osk37(keyText)
    End Sub

    Private Sub key38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key38.Click
        keyText = key38.Text
        RaiseEvent osk38(keyText)
    End Sub

    Private Sub key39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key39.Click
        keyText = key39.Text
        RaiseEvent osk39(keyText)
    End Sub

    Private Sub key40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key40.Click
        keyText = key40.Text
        RaiseEvent osk40(keyText)
    End Sub

    Private Sub key41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key41.Click
        ' key41, key42 and key53 pass their label to KeyCommand. They act only when the layout in
        ' nkey gives them a label KeyCommand knows, such as "Caps Lock" or "Shift". With any other
        ' label the click changes nothing.
        KeyCommand(key41.Text)
    End Sub
    Private Sub key42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key42.Click
        KeyCommand(key42.Text)
    End Sub

    Private Sub key43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key43.Click
        keyText = key43.Text
        RaiseEvent osk43(keyText)
    End Sub

    Private Sub key44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key44.Click
        keyText = key44.Text
        RaiseEvent osk44(keyText)
    End Sub

    Private Sub key45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key45.Click
        keyText = key45.Text
        RaiseEvent osk45(keyText)
    End Sub

    Private Sub key46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key46.Click

        keyText = key46.Text
        RaiseEvent osk46(keyText)
    End Sub

    Private Sub key47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key47.Click
        keyText = key47.Text
        RaiseEvent osk47(keyText)
    End Sub

    Private Sub key48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key48.Click
        keyText = key48.Text
        RaiseEvent osk48(keyText)
    End Sub

    Private Sub key49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key49.Click
        keyText = key49.Text
        RaiseEvent osk49(keyText)
    End Sub

    Private Sub key50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key50.Click
        keyText = key50.Text
        RaiseEvent osk50(keyText)
    End Sub

    Private Sub key51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key51.Click
        keyText = key51.Text
        RaiseEvent osk51(keyText)
    End Sub

    Private Sub key52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key52.Click
        keyText = key52.Text
        RaiseEvent osk52(keyText)
    End Sub

    Private Sub key53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key53.Click


        KeyCommand(key53.Text)

    End Sub

    Private Sub key54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key54.Click

        ' CtrlGR is toggled here without any layout change. Every KeyCommand branch sets it back
        ' to False, so pressing Shift, Caps Lock, AltGR or Normal afterwards cancels it.
        If nKeyCtrlGROn Then
            nKeyCtrlGROn = False
        Else
            nKeyCtrlGROn = True
        End If

        GuiActiveBut()
    End Sub
    Private Sub key57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key57.Click

        ' The "GR" suffix builds the AltGR command: a label of "Alt" gives "AltGR". A label that
        ' yields any other string matches no case in KeyCommand, and nothing changes.
        KeyCommand(key57.Text & "GR")

    End Sub

    Private Sub key59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key59.Click
        KeyCommand(key59.Text & "GL")
    End Sub

    Private Sub key61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles key61.Click
        KeyCommand(key61.Text & "GL")
    End Sub


    ''' <summary>
    ''' Mirrors the modifier flags onto their keys: Press and Pushed take the flag value, and the
    ''' text turns red while the flag is on and black while it is off. key42 and key53 both follow
    ''' nKeyShiftOn, so the two Shift keys always look alike. It reads only the flags, so callers
    ''' set the flags before calling it.
    ''' </summary>
    Private Sub GuiActiveBut()



        key41.Press = nKeyCapsLock
        key41.Pushed = nKeyCapsLock

        key42.Press = nKeyShiftOn
        key42.Pushed = nKeyShiftOn

        key53.Press = nKeyShiftOn
        key53.Pushed = nKeyShiftOn
        key54.Press = nKeyCtrlGROn
        key54.Pushed = nKeyCtrlGROn
        key57.Press = nKeyAltGROn
        key57.Pushed = nKeyAltGROn
        If nKeyShiftOn Then
            key42.ForeColor = Color.Red
            key53.ForeColor = Color.Red

        Else
            key42.ForeColor = Color.Black
            key53.ForeColor = Color.Black
        End If
        If nKeyCapsLock Then
            key41.ForeColor = Color.Red

        Else
            key41.ForeColor = Color.Black
        End If
        If nKeyAltGROn Then
            key57.ForeColor = Color.Red


        Else
            key57.ForeColor = Color.Black
        End If
        If nKeyCtrlGROn Then
            key54.ForeColor = Color.Red


        Else
            key54.ForeColor = Color.Black
        End If
        ' Each modifier key is repainted at once, so the new Press, Pushed and colour values show
        ' without waiting for the next paint cycle.
        key41.Refresh()
        key42.Refresh()
        key53.Refresh()
        key54.Refresh()
        key57.Refresh()
    End Sub


    ''' <summary>
    ''' Switches the keyboard mode named by commStr. Shift, Caps Lock and AltGR toggle: a second
    ''' press of the same command falls back to Normal. Each branch leaves at most one of
    ''' nKeyShiftOn, nKeyCapsLock and nKeyAltGROn set, always clears nKeyCtrlGROn, then rebuilds the
    ''' labels and repaints. Example: with Caps Lock on, "Shift" finds nKeyShiftOn False, loads the
    ''' Shift layout and clears nKeyCapsLock. An unknown commStr matches no case and changes
    ''' nothing.
    ''' </summary>
    Private Sub KeyCommand(ByVal commStr As String)
        Select Case commStr
            Case "Shift"
                If Not nKeyShiftOn Then
                    ' LanguageKeyLayout is called before SetKeybord in every branch, because
                    ' SetKeybord only copies nkey into the labels. The layout is chosen from
                    ' ComboBox1's current text, MyFirstLanguage and the mode name.
                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Shift")
                    SetKeybord()

                    nKeyShiftOn = True
                    nKeyCapsLock = False
                    nKeyAltGROn = False
                    nKeyCtrlGROn = False
                    GuiActiveBut()

                Else

                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Normal")
                    SetKeybord()

                    nKeyShiftOn = False
                    nKeyCapsLock = False
                    nKeyAltGROn = False
                    nKeyCtrlGROn = False
                    GuiActiveBut()
                End If
            Case "Caps Lock"
                If Not nKeyCapsLock Then
                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Caps Lock")
                    nKeyCapsLock = True
                    nKeyShiftOn = False
                    nKeyAltGROn = False
                    nKeyCtrlGROn = False
                    SetKeybord()
                    GuiActiveBut()
                Else

                    nKeyCapsLock = False
                    nKeyShiftOn = False
                    nKeyAltGROn = False
                    nKeyCtrlGROn = False
                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Normal")
                    SetKeybord()
                    GuiActiveBut()
                End If
            ' Normal does not toggle: calling it repeatedly gives the same cleared state, which is
            ' why Load uses it to start the keyboard.
            Case "Normal"
                nKeyShiftOn = False
                nKeyCapsLock = False
                nKeyAltGROn = False
                nKeyCtrlGROn = False
                LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Normal")
                SetKeybord()
                GuiActiveBut()

            Case "AltGR"

                ' A second AltGR press returns to Normal, not to whatever mode was active before
                ' AltGR was pressed.
                If Not nKeyAltGROn Then
                    nKeyAltGROn = True
                    nKeyShiftOn = False
                    nKeyCapsLock = False
                    nKeyCtrlGROn = False

                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "AltGR")
                    SetKeybord()
                    GuiActiveBut()

                Else


                    LanguageKeyLayout(ComboBox1.Text, MyFirstLanguage, "Normal")
                    SetKeybord()

                    nKeyCtrlGROn = False
                    nKeyAltGROn = False
                    nKeyShiftOn = False
                    nKeyCapsLock = False
                    GuiActiveBut()

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Copies nkey onto the key labels, with key N taking nkey(N-1). Indexes 54, 55 and 59 are not
    ''' read because the mapping follows the key numbers and key55, key56 and key60 are not assigned
    ''' here. nkey must accept indexes up to 60.
    ''' </summary>
    Private Sub SetKeybord()

        key41.Refresh()
        key42.Refresh()
        key53.Refresh()
        key57.Refresh()
        key41.ReSetting = True
        key42.ReSetting = True
        key53.ReSetting = True
        key57.ReSetting = True
        ' Every label is blanked before any is reassigned. If a read of nkey fails partway
        ' through, the keys not yet reached are left empty rather than showing the old layout.
        key1.Text = ""
        key2.Text = ""
        key3.Text = ""
        key4.Text = ""
        key5.Text = ""
        key6.Text = ""
        key7.Text = ""
        key8.Text = ""
        key9.Text = ""
        key10.Text = ""
        key11.Text = ""
        key12.Text = ""
        key13.Text = ""
        key14.Text = ""
        key15.Text = ""
        key16.Text = ""
        key17.Text = ""
        key18.Text = ""
        key19.Text = ""
        key20.Text = ""
        key21.Text = ""
        key22.Text = ""
        key23.Text = ""
        key24.Text = ""
        key25.Text = ""
        key26.Text = ""
        key27.Text = ""
        key28.Text = ""
        key29.Text = ""
        key30.Text = ""
        key31.Text = ""
        key32.Text = ""
        key33.Text = ""
        key34.Text = ""
        key35.Text = ""
        key36.Text = ""
        key37.Text = ""
        key38.Text = ""
        key39.Text = ""
        key40.Text = ""
        key41.Text = ""
        key42.Text = ""
        key43.Text = ""
        key44.Text = ""
        key45.Text = ""
        key46.Text = ""
        key47.Text = ""
        key48.Text = ""
        key49.Text = ""
        key50.Text = ""
        key51.Text = ""
        key52.Text = ""
        key53.Text = ""
        key54.Text = ""
        key57.Text = ""
        key58.Text = ""
        key59.Text = ""
        key61.Text = ""

        key1.Text = nkey(0)
        key2.Text = nkey(1)
        key3.Text = nkey(2)
        key4.Text = nkey(3)
        key5.Text = nkey(4)
        key6.Text = nkey(5)
        key7.Text = nkey(6)
        key8.Text = nkey(7)
        key9.Text = nkey(8)
        key10.Text = nkey(9)
        key11.Text = nkey(10)
        key12.Text = nkey(11)
        key13.Text = nkey(12)
        key14.Text = nkey(13)
        key15.Text = nkey(14)
        key16.Text = nkey(15)
        key17.Text = nkey(16)
        key18.Text = nkey(17)
        key19.Text = nkey(18)
        key20.Text = nkey(19)
        key21.Text = nkey(20)
        key22.Text = nkey(21)
        key23.Text = nkey(22)
        key24.Text = nkey(23)
        key25.Text = nkey(24)
        key26.Text = nkey(25)
        key27.Text = nkey(26)
        key28.Text = nkey(27)
        key29.Text = nkey(28)
        key30.Text = nkey(29)
        key31.Text = nkey(30)
        key32.Text = nkey(31)
        key33.Text = nkey(32)
        key34.Text = nkey(33)
        key35.Text = nkey(34)
        key36.Text = nkey(35)
        key37.Text = nkey(36)
        key38.Text = nkey(37)
        key39.Text = nkey(38)
        key40.Text = nkey(39)

        ' The modifier keys also take their labels from nkey, and those labels are what their
        ' click handlers pass to KeyCommand. A layout that renames them therefore changes which
        ' command they issue.
        key41.Text = nkey(40)
        key42.Text = nkey(41)
        key43.Text = nkey(42)
        key44.Text = nkey(43)
        key45.Text = nkey(44)
        key46.Text = nkey(45)
        key47.Text = nkey(46)
        key48.Text = nkey(47)
        key49.Text = nkey(48)
        key50.Text = nkey(49)
        key51.Text = nkey(50)
        key52.Text = nkey(51)
        key53.Text = nkey(52)
        key54.Text = nkey(53)
        key57.Text = nkey(56)
        key58.Text = nkey(57)
        key59.Text = nkey(58)
        key61.Text = nkey(60)

    End Sub


End Class
