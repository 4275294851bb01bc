' Stand-in for the maker's ModelUtilitys library, which can't be had: only what the program calls.
Namespace ModelUtilitys

    Public Class Utilitys

        ''' <summary>
        ''' The program names each language twice: si, En and Ta are the same values as Sinhala,
        ''' English and Tamil.
        ''' </summary>
        Public Enum nlanguages
            Sinhala = 0
            English = 1
            Tamil = 2
            si = Sinhala
            En = English
            Ta = Tamil
        End Enum

    End Class

End Namespace
