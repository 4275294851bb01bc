' Stand-in for the maker's AlvodorEngine library, which can't be had: the romanisation that the
' keyboard calls, for each letter and sign that the Sinhala and Tamil layouts put on a key.
Namespace AlvodorEngine

    Public Class keyEvents

        ' A consonant is spelled without its inherent vowel, a vowel or vowel sign as its vowel, and
        ' the virama (and the zero-width joiner that follows it in a conjunct) as nothing.
        Private Shared ReadOnly sinhalaTable As Dictionary(Of Char, String) = MakeTable(
            "අ:a ආ:aa ඇ:ae ඈ:aae ඉ:i ඊ:ii උ:u ඌ:uu ඍ:ru ඎ:ruu එ:e ඒ:ee ඓ:ai ඔ:o ඕ:oo ඖ:au " &
            "ා:aa ැ:ae ෑ:aae ි:i ී:ii ු:u ූ:uu ෘ:ru ෲ:ruu ෙ:e ේ:ee ෛ:ai ො:o ෝ:oo ෞ:au ෟ:lu ්: " &
            "ක:k ඛ:kh ග:g ඝ:gh ඞ:ng ඟ:ng ච:ch ඡ:chh ජ:j ඣ:jh ඤ:ny ඥ:gn ඦ:nj ට:t ඨ:tth ඩ:d ඪ:ddh " &
            "ණ:n ඬ:nd ත:th ථ:thh ද:d ධ:dh න:n ඳ:nd ප:p ඵ:ph බ:b භ:bh ම:m ඹ:mb ය:y ර:r ල:l ව:w " &
            "ශ:sh ෂ:sh ස:s හ:h ළ:l ෆ:f ං:n ඃ:h")

        Private Shared ReadOnly tamilTable As Dictionary(Of Char, String) = MakeTable(
            "அ:a ஆ:aa இ:i ஈ:ii உ:u ஊ:uu எ:e ஏ:ee ஐ:ai ஒ:o ஓ:oo ஔ:au " &
            "ா:aa ி:i ீ:ii ு:u ூ:uu ெ:e ே:ee ை:ai ொ:o ோ:oo ௌ:au ௗ:au ்: " &
            "க:k ங:ng ச:ch ஞ:nj ட:t ண:n த:th ந:n ப:p ம:m ய:y ர:r ல:l வ:v ழ:zh ள:l ற:rr ன:n " &
            "ஜ:j ஶ:sh ஷ:sh ஸ:s ஹ:h ஃ:h")

        Public Function startSinhalaText(ByVal key As String) As String
            Return Romanise(key, sinhalaTable)
        End Function

        Public Function startTamilText(ByVal key As String) As String
            Return Romanise(key, tamilTable)
        End Function

        ''' <summary>
        ''' Spells a key's label one character at a time; a character the table doesn't hold (a
        ''' Latin letter, a digit, punctuation) comes back as it is.
        ''' </summary>
        Private Shared Function Romanise(ByVal key As String, ByVal table As Dictionary(Of Char, String)) As String
            Dim text As New System.Text.StringBuilder()
            Dim roman As String = Nothing
            For Each letter As Char In key
                If table.TryGetValue(letter, roman) Then
                    text.Append(roman)
                Else
                    text.Append(letter)
                End If
            Next
            Return text.ToString()
        End Function

        Private Shared Function MakeTable(ByVal pairs As String) As Dictionary(Of Char, String)
            Dim table As New Dictionary(Of Char, String)
            For Each pair As String In pairs.Split(" "c)
                table.Add(pair(0), pair.Substring(2))
            Next
            table.Add(ChrW(&H200D), "")
            Return table
        End Function

    End Class

End Namespace
