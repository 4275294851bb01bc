''' <summary>
''' The romanised text typed on the on-screen keyboard so far, how much of it a chosen suggestion
''' replaces, and the engine that romanises each key.
''' </summary>
Module nMover

    Public KeyTypeText As String = ""
    Public nRemoveCount As Integer
    Public Weng As New AlvodorEngine.keyEvents

End Module
