''' <summary>
''' Checks sendMyOSK on the keyboard form: a letter adds its engine spelling to KeyTypeText and
''' refreshes the tips, Backspace trims one character, a brace code leaves the text, a digit moves
''' the text's length into nRemoveCount, and nothing changes while nowWindow is zero. It also checks
''' that the tips window's timer finds the user's window and that the engine spells Sinhala letters
''' and signs as its table says.
''' </summary>
Public Class TypingTests
    Inherits TestState

    <Theory>
    <InlineData("Sinhala", "ම", 2)>
    <InlineData("Tamil", "ம", 1)>
    <InlineData("English", "m", 0)>
    Public Sub ALetterAppendsItsSpellingAndUpdatesTheTips(language As String, key As String, listed As Integer)
        toolSetting.toolCurrentLanguage = language
        OpenKeyboard()
        ' Each key spells m, so "am" becomes "amm"; the expected count is the number of words for
        ' "amm" in that language, and English expects none.
        nMover.KeyTypeText = "am"

        Forms.frmOSK.sendMyOSK(key)

        Assert.Equal("amm", nMover.KeyTypeText)
        Assert.Equal("amm", Forms.TipsViewr.lblSinglish.Text)
        Assert.Equal(listed, Forms.TipsViewr.lstSuggest.Items.Count)
    End Sub

    <Theory>
    <InlineData("amma", "amm", "amm")>
    <InlineData("a", "", "")>
    <InlineData("", "", "kept")>
    Public Sub BackspaceTrimsOneCharacter(text As String, trimmed As String, label As String)
        nMover.KeyTypeText = text
        Forms.TipsViewr.lblSinglish.Text = "kept"

        Forms.frmOSK.sendMyOSK("{Backspace}")

        Assert.Equal(trimmed, nMover.KeyTypeText)
        Assert.Equal(label, Forms.TipsViewr.lblSinglish.Text)
    End Sub

    <Fact>
    Public Sub ABraceCodeLeavesTheText()
        nMover.KeyTypeText = "amma"

        Forms.frmOSK.sendMyOSK("{Enter}")

        Assert.Equal("amma", nMover.KeyTypeText)
    End Sub

    <Fact>
    Public Sub ADigitCountsTheTextForRemovalAndClearsIt()
        nMover.KeyTypeText = "amma"

        Forms.frmOSK.sendMyOSK("3")

        Assert.Equal(4, nMover.nRemoveCount)
        Assert.Equal("", nMover.KeyTypeText)
    End Sub

    <Fact>
    Public Sub WithNoTargetWindowNothingChanges()
        toolSetting.nowWindow = IntPtr.Zero
        nMover.KeyTypeText = "amma"

        Forms.frmOSK.sendMyOSK("{Backspace}")
        Forms.frmOSK.sendMyOSK("1")

        Assert.Equal("amma", nMover.KeyTypeText)
        Assert.Equal(0, nMover.nRemoveCount)
    End Sub

    <Fact>
    Public Sub TheTipsWindowKeepsTheWindowTheUserWorksIn()
        toolSetting.nowWindow = IntPtr.Zero
        Forms.TipsViewr.Show()

        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' The loop keeps messages flowing so tmrWindow can tick, and gives up after two seconds.
        Do While toolSetting.nowWindow = IntPtr.Zero AndAlso waited.ElapsedMilliseconds < 2000
            Application.DoEvents()
        Loop

        Assert.Equal(winAPI.GetForegroundWindow(), toolSetting.nowWindow)
        Assert.Null(Control.FromHandle(toolSetting.nowWindow))
    End Sub

    <Theory>
    <InlineData("ම", "m")>
    <InlineData("ා", "aa")>
    <InlineData("්", "")>
    <InlineData("්‍ය", "y")>
    <InlineData("?", "?")>
    Public Sub TheEngineSpellsSinhalaLettersAndSigns(key As String, spelling As String)
        Assert.Equal(spelling, nMover.Weng.startSinhalaText(key))
    End Sub

End Class
