''' <summary>
''' Shows the given key code followed by " type" as TipsViewr's text.
''' </summary>
Module modInputTool

    Public Sub UserInput(ByVal ikey As Integer)
        TipsViewr.Text = ikey & " type"
    End Sub

End Module
