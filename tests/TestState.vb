''' <summary>
''' The program keeps its state in modules, default form instances and its settings file; each
''' test starts from the settings' defaults with no form open.
''' </summary>
Public MustInherit Class TestState
    Implements IDisposable

    Friend ReadOnly Forms As writertool.My.MyProject.MyForms = writertool.My.MyProject.Forms

    Protected Sub New()
        toolSetting.toolCurrentLanguage = "Sinhala"
        toolSetting.toolMaxSuggestList = 9
        toolSetting.toolSuggestListOff = False
        toolSetting.nowWindow = New IntPtr(1)
        nMover.KeyTypeText = ""
        nMover.nRemoveCount = 0
        ONScrLanguage.lastIndex = 0
        ONScrLanguage.SelKeyBoardType = ""
        toolSetting.SaveSetting()
    End Sub

    ''' <summary>Opens the keyboard the way the tips window's menu does.</summary>
    Friend Function OpenKeyboard() As OnScrKey
        Forms.frmOSK.Show()
        Application.DoEvents()
        Return Forms.frmOSK.OnScrKey1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            form.Close()
        Next
        Application.DoEvents()
    End Sub

End Class
