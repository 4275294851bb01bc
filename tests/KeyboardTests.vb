''' <summary>
''' Drives the on-screen keyboard through its default form instance, starting each case from the
''' Sinhala defaults that TestState sets, and checks key labels, the held state of modifier keys and
''' how the layout selector picks and remembers a layout. Several cases come in pairs: a selection
''' counts only when the selector is dropped down, and a layout the language lacks falls back to the
''' remembered one, else to the first in the list.
''' </summary>
Public Class KeyboardTests
    Inherits TestState

    <Theory>
    <InlineData("Sinhala", "key26", "අ", True)>
    <InlineData("Tamil", "key40", "அ", True)>
    <InlineData("English", "key27", "q", False)>
    Public Sub TheKeyboardShowsTheLayoutOfTheLanguage(language As String, key As String, label As String, selectorShown As Boolean)
        toolSetting.toolCurrentLanguage = language
        Dim keyboard As OnScrKey = OpenKeyboard()

        Assert.Equal(label, keyboard.Controls(key).Text)
        Assert.Equal(selectorShown, keyboard.ComboBox1.Visible)
    End Sub

    ''' <summary>
    ''' In English, Shift (key53) capitalises q and turns 7 into an ampersand, written "&amp;&amp;"
    ''' because a single "&amp;" in a control's Text marks a mnemonic; key41 capitalises letters
    ''' only, and key57 (Alt) leaves both labels as they are.
    ''' </summary>
    <Theory>
    <InlineData("key53", "Q", "&&")>
    <InlineData("key41", "Q", "7")>
    <InlineData("key57", "q", "7")>
    Public Sub AModifierRelabelsAndStaysDownUntilPressedAgain(modifier As String, q As String, seven As String)
        toolSetting.toolCurrentLanguage = "English"
        Dim keyboard As OnScrKey = OpenKeyboard()
        Dim key As WdicKeyButton = CType(keyboard.Controls(modifier), WdicKeyButton)

        key.PerformClick()
        Assert.Equal({q, seven, "Shift", "Alt"}, {keyboard.key27.Text, keyboard.key8.Text, keyboard.key53.Text, keyboard.key57.Text})
        Assert.True(key.Pushed)
        Assert.Equal(Color.Red, key.ForeColor)

        key.PerformClick()
        Assert.Equal({"q", "7"}, {keyboard.key27.Text, keyboard.key8.Text})
        Assert.False(key.Pushed)
    End Sub

    <Fact>
    Public Sub TheLeftAltAndCtrlDoNothingAndTheRightCtrlOnlyHighlightsItself()
        Dim keyboard As OnScrKey = OpenKeyboard()
        keyboard.key53.PerformClick()

        ' While Shift is held, key26 reads උ instead of අ; clicks on key59 and key61 must neither
        ' release Shift nor relabel keys, and key54 then toggles only its own Pushed state.
        keyboard.key59.PerformClick()
        keyboard.key61.PerformClick()
        Assert.True(keyboard.key53.Pushed)
        Assert.Equal("උ", keyboard.key26.Text)

        keyboard.key54.PerformClick()
        Assert.True(keyboard.key54.Pushed)
        Assert.Equal("උ", keyboard.key26.Text)
        keyboard.key54.PerformClick()
        Assert.False(keyboard.key54.Pushed)
    End Sub

    <Fact>
    Public Sub ALayoutChosenInTheSelectorIsKeptForTheNextKeyboard()
        Dim keyboard As OnScrKey = OpenKeyboard()
        Assert.Equal({"Sinhala Keyboard", "English Keyboard"}, keyboard.ComboBox1.Items.Cast(Of String)())

        ' Dropping the list down first makes this selection count as the user's, so it outlives
        ' the keyboard; ASelectionMadeByTheProgramIsNotKept sets the index without it and nothing
        ' is kept.
        keyboard.ComboBox1.DroppedDown = True
        keyboard.ComboBox1.SelectedIndex = 1
        Assert.Equal("q", keyboard.key27.Text)
        Forms.frmOSK.butCancel.PerformClick()

        keyboard = OpenKeyboard()
        Assert.Equal("English Keyboard", keyboard.ComboBox1.Text)
        Assert.Equal("q", keyboard.key27.Text)
    End Sub

    <Fact>
    Public Sub TheThirtySixthKeyRaisesItsOwnEvent()
        Dim keyboard As OnScrKey = OpenKeyboard()
        Dim sent As String = Nothing
        AddHandler keyboard.osk36, Sub(code) sent = code

        keyboard.key36.PerformClick()
        Assert.Equal(keyboard.key36.Text, sent)
    End Sub

    <Fact>
    Public Sub ASelectionMadeByTheProgramIsNotKept()
        Dim keyboard As OnScrKey = OpenKeyboard()
        keyboard.ComboBox1.SelectedIndex = 1

        Assert.Equal(0, ONScrLanguage.lastIndex)
        Assert.Equal("අ", keyboard.key26.Text)
    End Sub

    <Theory>
    <InlineData("English Keyboard", "a")>
    <InlineData("Sinhala Keyboard", "அ")>
    Public Sub AKeyboardTheLanguageLacksGivesTheRememberedOneElseTheFirst(remembered As String, aKey As String)
        ' Tamil has no Sinhala keyboard, so the list becomes Tamil then English; a remembered
        ' English choice is used, while a remembered Sinhala one is also missing and falls back to
        ' Tamil, the first entry, putting அ at entry 39.
        ONScrLanguage.SelKeyBoardType = remembered
        ONScrLanguage.LanguageKeyLayout("Sinhala Keyboard", ModelUtilitys.Utilitys.nlanguages.Tamil, "Normal")

        Assert.Equal({"Tamil Keyboard", "English Keyboard"}, ONScrLanguage.nkeyBoardType)
        Assert.Equal(aKey, ONScrLanguage.nkey(39))
    End Sub

End Class
