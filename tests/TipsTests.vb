''' <summary>
''' Checks the tips window and the settings form: starting the program opens the tips window with
''' images on its four buttons, UserTyping lists and numbers matching words, getList ignores indexes
''' with no entry, and settings saved with OK survive a LoadSetting while Cancel keeps the old
''' language. Non-public members such as OnCreateMainForm, OnKeyDown and OnClick are reached by
''' reflection so that the same paths run as when the framework calls them.
''' </summary>
Public Class TipsTests
    Inherits TestState

    <Fact>
    Public Sub TheStartOpensTheTipsWindowWithItsButtons()
        Dim start As New writertool.My.MyApplication()
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm is what sets MainForm, so it must run before the property is read.
        start.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(start, Nothing)
        Dim mainForm As Form = CType(start.GetType().GetProperty("MainForm", hidden).GetValue(start), Form)
        Assert.Same(Forms.TipsViewr, mainForm)

        mainForm.Show()

        For Each button As Control In {Forms.TipsViewr.ChBox1, Forms.TipsViewr.butLeft1, Forms.TipsViewr.butRight1, Forms.TipsViewr.butCode1}
            Assert.NotNull(button.BackgroundImage)
        Next
    End Sub

    <Fact>
    Public Sub TheLockButtonShowsItsOtherImageOnTheFirstClick()
        Dim button As New butRight()
        Dim form As New Form()
        form.Controls.Add(button)
        form.Show()

        button.ButtonClick()
        Assert.True(button.ButtonON)
    End Sub

    <Fact>
    Public Sub UserTypingListsThePrefixMatchesUpToTheMaximum()
        Dim tips As TipsViewr = Forms.TipsViewr

        ' Words spelled from "amma" come numbered from 1 in the order Words.txt holds them; a
        ' maximum of 1 then stops "a" at its first match, and switching suggestions off empties
        ' the list before the file is searched.
        tips.UserTyping("amma")
        Assert.Equal({"1  අම්මා", "2  අම්මාගේ"}, tips.lstSuggest.Items.Cast(Of String)())

        toolSetting.toolMaxSuggestList = 1
        tips.UserTyping("a")
        Assert.Equal({"1  අම්මා"}, tips.lstSuggest.Items.Cast(Of String)())

        toolSetting.toolSuggestListOff = True
        tips.UserTyping("amma")
        Assert.Empty(tips.lstSuggest.Items)
    End Sub

    <Fact>
    Public Sub EachSinhalaAndTamilEntryFitsTheRowItIsDrawnIn()
        Dim tips As TipsViewr = Forms.TipsViewr
        For Each language As String In {"Sinhala", "Tamil"}
            toolSetting.toolCurrentLanguage = language
            tips.UserTyping("a")
            For Each entry As String In tips.lstSuggest.Items
                ' Sinhala and Tamil letters with signs stacked above or below can stand taller
                ' than Latin text, so each entry's measured height must fit within ItemHeight for
                ' its row to show whole.
                Assert.InRange(TextRenderer.MeasureText(entry, tips.lstSuggest.Font).Height, 1, tips.lstSuggest.ItemHeight)
            Next
        Next
    End Sub

    <Fact>
    Public Sub GetListDoesNothingForAnIndexWithNoEntry()
        Dim tips As TipsViewr = Forms.TipsViewr
        tips.lblSinglish.Text = "amma"
        tips.UserTyping("amma")

        ' With two entries listed, 0 and 3 fall outside 1 to 2 and return before anything changes;
        ' 1 brings nowWindow (TestState sets it to 1) forward, sends the word and clears both
        ' label and list.
        tips.getList(0, False)
        tips.getList(3, False)
        Assert.Equal("amma", tips.lblSinglish.Text)
        Assert.Equal(2, tips.lstSuggest.Items.Count)

        tips.getList(1, False)
        Assert.Equal("", tips.lblSinglish.Text)
        Assert.Empty(tips.lstSuggest.Items)
    End Sub

    <Fact>
    Public Sub TheSettingsOkSavesWhatLoadSettingReadsBack()
        Forms.frmSetting.Show()
        Forms.frmSetting.numResult.Value = 2
        Forms.frmSetting.ComboBox1.Text = "Tamil"
        Forms.frmSetting.chOffSuggest.Checked = True
        Forms.frmSetting.butOK.PerformClick()
        Assert.Equal("Tamil", Forms.TipsViewr.butLeft1.SelectedLang)

        ' The module values are overwritten first, so only the settings file, read back by
        ' LoadSetting, can restore what OK saved.
        toolSetting.toolCurrentLanguage = "English"
        toolSetting.toolMaxSuggestList = 9
        toolSetting.toolSuggestListOff = False
        toolSetting.LoadSetting()

        Assert.Equal("Tamil", toolSetting.toolCurrentLanguage)
        Assert.Equal(2, toolSetting.toolMaxSuggestList)
        Assert.True(toolSetting.toolSuggestListOff)
    End Sub

    <Fact>
    Public Sub TheSettingsCancelChangesNothing()
        Forms.frmSetting.Show()
        Forms.frmSetting.ComboBox1.Text = "Tamil"
        Forms.frmSetting.butCancel.PerformClick()

        Assert.Equal("Sinhala", toolSetting.toolCurrentLanguage)
    End Sub

    <Fact>
    Public Sub AKeyPressedInTheTipsWindowShowsItsCodeAsTheTitle()
        Dim tips As TipsViewr = Forms.TipsViewr
        tips.Show()

        tips.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tips, {New KeyEventArgs(Keys.A)})

        Assert.Equal("65 type", tips.Text)
    End Sub

    <Fact>
    Public Sub TheLanguageButtonChangesTheTranslatingLanguage()
        Dim tips As TipsViewr = Forms.TipsViewr
        tips.Show()

        tips.butLeft1.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tips.butLeft1, {EventArgs.Empty})
        Assert.Equal("English", toolSetting.toolCurrentLanguage)

        tips.UserTyping("amma")
        Assert.Empty(tips.lstSuggest.Items)
    End Sub

End Class
