' Stand-in for the maker's ModelUpload library, which can't be had. toolSetting creates one
' Uploads and calls nothing on it.
Namespace ModelUpload

    Public Class Uploads
    End Class

End Namespace
