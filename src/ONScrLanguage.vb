''' <summary>
''' The on-screen keyboard's layouts: which ones each language offers, and the 61 key labels of the
''' one shown. Key N of OnScrKey shows nkey(N - 1); indexes 54, 55 and 59 are not read.
''' </summary>
Module ONScrLanguage

    Public MyFirstLanguage As ModelUtilitys.Utilitys.nlanguages = ModelUtilitys.Utilitys.nlanguages.Sinhala
    Public nkey(60) As String
    Public nkeyBoardType() As String
    ''' <summary>
    ''' The selector position and the name of the layout last chosen; both outlive the keyboard
    ''' window, so the next keyboard opens with the same layout.
    ''' </summary>
    Public lastIndex As Integer = 0
    Public SelKeyBoardType As String = ""

    ''' <summary>
    ''' The character keys in the order of the rows: ` to = on the top row, q to \ on the second,
    ''' a to ' on the third and z to / on the fourth. keyIndex holds the nkey index of each.
    ''' </summary>
    Private ReadOnly keyIndex() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12,
        26, 25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14,
        39, 38, 37, 36, 35, 34, 33, 32, 31, 30, 29,
        51, 50, 49, 48, 47, 46, 45, 44, 43, 42}

    ''' <summary>
    ''' Each layout: its name, its Normal labels and its Shift labels, in the order of keyIndex.
    ''' "&amp;&amp;" is how a key shows an ampersand.
    ''' </summary>
    Private ReadOnly keyLayouts(,) As String = {
        {"English Keyboard",
         "` 1 2 3 4 5 6 7 8 9 0 - = q w e r t y u i o p [ ] \ a s d f g h j k l ; ' z x c v b n m , . /",
         "~ ! @ # $ % ^ && * ( ) _ + Q W E R T Y U I O P { } | A S D F G H J K L : "" Z X C V B N M < > ?"},
        {"Sinhala Keyboard",
         "්‍ර 1 2 3 4 5 6 7 8 9 0 - = ු අ ැ ර එ හ ම ස ද ච ඤ ; \ ් ි ා ෙ ට ය ව න ක ත . ' ං ජ ඩ ඉ බ ප ල ග /",
         "ර්‍ ! @ # $ % ^ && * ( ) _ + ූ උ ෑ ඍ ඔ ශ ඹ ෂ ධ ඡ ඥ : | ෟ ී ෘ ෆ ඨ ්‍ය ළු ණ ඛ ථ , "" ඃ ඣ ඪ ඊ භ ඵ ළ ඝ ?"},
        {"Tamil Keyboard",
         "` 1 2 3 4 5 6 7 8 9 0 - = ஆ ஈ ஊ ஐ ஏ ள ற ன ட ண ச ஞ \ அ இ உ ் எ க ப ம த ந ய ஔ ஓ ஒ வ ங ல ர , . ழ",
         "~ ! @ # $ % ^ && * ( ) _ + ஸ ஷ ஜ ஹ க்ஷ ஸ்ரீ ற ன ட ண { } | அ இ உ ஃ எ க ப ம த : "" ஔ ஓ ஒ வ ங ல ர < > ?"}}

    ''' <summary>
    ''' Fills nkeyBoardType with the layouts offered for the language and nkey with the labels of
    ''' keyBoardType in the mode ("Normal", "Shift", "Caps Lock" or "AltGR"). A keyBoardType that
    ''' the language doesn't offer gives SelKeyBoardType where the language offers that, else the
    ''' language's first layout. None of the layouts has a third level, so AltGR shows the Normal
    ''' labels; Caps Lock capitalises the Latin letters of the Normal labels.
    ''' </summary>
    Public Sub LanguageKeyLayout(ByVal keyBoardType As String, ByVal language As ModelUtilitys.Utilitys.nlanguages, ByVal mode As String)
        If language = ModelUtilitys.Utilitys.nlanguages.Sinhala Then
            nkeyBoardType = {"Sinhala Keyboard", "English Keyboard"}
        ElseIf language = ModelUtilitys.Utilitys.nlanguages.Tamil Then
            nkeyBoardType = {"Tamil Keyboard", "English Keyboard"}
        Else
            nkeyBoardType = {"English Keyboard"}
        End If
        If Array.IndexOf(nkeyBoardType, keyBoardType) < 0 Then
            keyBoardType = If(Array.IndexOf(nkeyBoardType, SelKeyBoardType) < 0, nkeyBoardType(0), SelKeyBoardType)
        End If

        Dim layout As Integer = 0
        Do While keyLayouts(layout, 0) <> keyBoardType
            layout += 1
        Loop
        Dim labels() As String = keyLayouts(layout, If(mode = "Shift", 2, 1)).Split(" "c)
        For index As Integer = 0 To keyIndex.Length - 1
            If mode = "Caps Lock" AndAlso labels(index).Length = 1 AndAlso labels(index) >= "a" AndAlso labels(index) <= "z" Then
                nkey(keyIndex(index)) = labels(index).ToUpper()
            Else
                nkey(keyIndex(index)) = labels(index)
            End If
        Next

        nkey(13) = "Backspace"
        nkey(27) = "Tab"
        nkey(28) = "Enter"
        nkey(40) = "Caps Lock"
        nkey(41) = "Shift"
        nkey(52) = "Shift"
        nkey(53) = "Ctrl"
        nkey(56) = "Alt"
        nkey(57) = "Space"
        nkey(58) = "Alt"
        nkey(60) = "Ctrl"
    End Sub

End Module
