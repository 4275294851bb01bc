' Drives the layout chooser and the on-top check box of an on-screen keyboard user control. The
' constructor maps the tool's current language onto ONScrLanguage.MyFirstLanguage, then resets the
' keys. Each visibility change rebuilds the combo box from ONScrLanguage.nkeyBoardType and
' restores the remembered lastIndex. The miClick flag links the mouse handlers to
' SelectedIndexChanged, so only user choices update lastIndex. ONScrLanguage holds the state
' shared by these handlers: lastIndex, SelKeyBoardType and the layout list.
Imports System.Drawing
Imports System.Windows.Forms
Imports ModelUtilitys
Partial Friend Class OnScrKey
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Its single Boolean argument receives chOnTop.Checked when the on-top box changes.
    ''' </summary>
    Friend Delegate Sub OntopOkEventHandler(nok As Boolean)

    ''' <summary>
    ''' Each of these delegates takes one Code string.
    ''' </summary>
    Friend Delegate Sub osk1EventHandler(Code As String)
    Friend Delegate Sub osk2EventHandler(Code As String)
    Friend Delegate Sub osk3EventHandler(Code As String)
    Friend Delegate Sub osk4EventHandler(Code As String)
    Friend Delegate Sub osk5EventHandler(Code As String)
    Friend Delegate Sub osk6EventHandler(Code As String)
    Friend Delegate Sub osk7EventHandler(Code As String)
    Friend Delegate Sub osk8EventHandler(Code As String)
    Friend Delegate Sub osk9EventHandler(Code As String)
    Friend Delegate Sub osk10EventHandler(Code As String)
    Friend Delegate Sub osk11EventHandler(Code As String)
    Friend Delegate Sub osk12EventHandler(Code As String)
    Friend Delegate Sub osk13EventHandler(Code As String)
    Friend Delegate Sub osk14EventHandler(Code As String)
    Friend Delegate Sub osk15EventHandler(Code As String)
    Friend Delegate Sub osk16EventHandler(Code As String)
    Friend Delegate Sub osk17EventHandler(Code As String)
    Friend Delegate Sub osk18EventHandler(Code As String)
    Friend Delegate Sub osk19EventHandler(Code As String)
    Friend Delegate Sub osk20EventHandler(Code As String)
    Friend Delegate Sub osk21EventHandler(Code As String)
    Friend Delegate Sub osk22EventHandler(Code As String)
    Friend Delegate Sub osk23EventHandler(Code As String)
    Friend Delegate Sub osk24EventHandler(Code As String)
    Friend Delegate Sub osk25EventHandler(Code As String)
    Friend Delegate Sub osk26EventHandler(Code As String)
    Friend Delegate Sub osk27EventHandler(Code As String)
    Friend Delegate Sub osk28EventHandler(Code As String)
    Friend Delegate Sub osk29EventHandler(Code As String)
    Friend Delegate Sub osk30EventHandler(Code As String)
    Friend Delegate Sub osk31EventHandler(Code As String)
    Friend Delegate Sub osk32EventHandler(Code As String)
    Friend Delegate Sub osk33EventHandler(Code As String)
    Friend Delegate Sub osk34EventHandler(Code As String)
    Friend Delegate Sub osk35EventHandler(Code As String)
    Friend Delegate Sub osk36EventHandler(Code As String)
    Friend Delegate Sub osk37EventHandler(Code As String)
    Friend Delegate Sub osk38EventHandler(Code As String)
    Friend Delegate Sub osk39EventHandler(Code As String)
    Friend Delegate Sub osk40EventHandler(Code As String)
    Friend Delegate Sub osk41EventHandler(Code As String)
    Friend Delegate Sub osk42EventHandler(Code As String)
    Friend Delegate Sub osk43EventHandler(Code As String)
    Friend Delegate Sub osk44EventHandler(Code As String)
    Friend Delegate Sub osk45EventHandler(Code As String)
    Friend Delegate Sub osk46EventHandler(Code As String)
    Friend Delegate Sub osk47EventHandler(Code As String)
    Friend Delegate Sub osk48EventHandler(Code As String)
    Friend Delegate Sub osk49EventHandler(Code As String)
    Friend Delegate Sub osk50EventHandler(Code As String)
    Friend Delegate Sub osk51EventHandler(Code As String)
    Friend Delegate Sub osk52EventHandler(Code As String)
    Friend Delegate Sub osk53EventHandler(Code As String)
    Friend Delegate Sub osk54EventHandler(Code As String)
    Friend Delegate Sub osk57EventHandler(Code As String)
    Friend Delegate Sub osk58EventHandler(Code As String)
    Friend Delegate Sub osk59EventHandler(Code As String)
    Friend Delegate Sub osk60EventHandler(Code As String)
    Friend Delegate Sub osk61EventHandler(Code As String)

    ''' <summary>
    ''' Modifier-key state flags, each starting False.
    ''' </summary>
    Dim nKeyShiftOn As Boolean = False
    Dim nKeyCapsLock As Boolean = False
    Dim nKeyAltGROn As Boolean = False ''AltGR
    Dim nKeyCtrlGROn As Boolean = False ''************Sinhala Extended Keys(Right Side Alt Key)

#Region "Japanease Key Board "
    Dim nKeyJapanKb2On As Boolean = False

#End Region

    Private keyText As String = ""

    Public Sub New()
        InitializeComponent()

        ' A language other than these three leaves MyFirstLanguage unchanged.
        If toolSetting.toolCurrentLanguage = "Sinhala" Then
            ONScrLanguage.MyFirstLanguage = ModelUtilitys.Utilitys.nlanguages.Sinhala
        ElseIf toolSetting.toolCurrentLanguage = "English" Then
            ONScrLanguage.MyFirstLanguage = ModelUtilitys.Utilitys.nlanguages.English
        ElseIf toolSetting.toolCurrentLanguage = "Tamil" Then
            ONScrLanguage.MyFirstLanguage = ModelUtilitys.Utilitys.nlanguages.Tamil
        End If

        ' Runs after the language is mapped, so the keys start in their "Normal" state for that
        ' language.
        KeyCommand("Normal")
    End Sub

    Private Sub OnScrKey_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged

        ' VisibleChanged fires on hiding as well as showing, so the keys are reset and the list is
        ' rebuilt both times.
        KeyCommand("Normal")
        ' Clearing first keeps repeated visibility changes from adding the same layouts again.
        ComboBox1.Items.Clear()
        Dim index As Int32 = 0
        For index = 0 To ONScrLanguage.nkeyBoardType.Length - 1
            ' Nothing entries are skipped, so a combo index can differ from the array index. For
            ' example, {"A", Nothing, "B"} gives items A and B, and lastIndex 1 means "B".
            If ONScrLanguage.nkeyBoardType(index) Is Nothing Then
            Else
                ComboBox1.Items.Add(ONScrLanguage.nkeyBoardType(index))

            End If
        Next

        ' A single layout hides the chooser; an empty list leaves it visible.
        If ComboBox1.Items.Count = 1 Then
            Me.ComboBox1.Visible = False
        Else
            Me.ComboBox1.Visible = True
        End If


        ' Checks that the remembered index still fits the rebuilt list; otherwise the first layout
        ' is selected and stored as the current type. An empty list selects nothing.
        If (ComboBox1.Items.Count > 0) And (ComboBox1.Items.Count - 1 >= ONScrLanguage.lastIndex) Then
            ' This assignment raises SelectedIndexChanged, but miClick is False here, so lastIndex
            ' is not rewritten. For example, with two items and lastIndex 3, the test fails and
            ' index 0 is chosen instead.
            ComboBox1.SelectedIndex = ONScrLanguage.lastIndex
            ONScrLanguage.SelKeyBoardType = CType(ComboBox1.Items(ONScrLanguage.lastIndex), String)

        ElseIf ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
            ONScrLanguage.SelKeyBoardType = CType(ComboBox1.Items(0), String)

        End If

    End Sub

    ''' <summary>
    ''' Set only by the mouse, a click or the opening of the list, so the SelectedIndex assignments
    ''' in VisibleChanged do not overwrite lastIndex.
    ''' </summary>
    Private miClick As Boolean = False
    ''' <summary>
    ''' DropDown is handled too, so a choice made after opening the list with the mouse is also
    ''' counted as a user choice.
    ''' </summary>
    Private Sub ComboBox1_MouseClick(sender As Object, e As System.EventArgs) Handles ComboBox1.MouseClick, ComboBox1.DropDown
        miClick = True
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' Only a selection made with the mouse resets the keys and is remembered; the flag
        ' is cleared so the next programmatic change is ignored.
        If miClick Then
            miClick = False
            ' After a user picks a layout, the keys return to "Normal" before the new index is
            ' stored.
            KeyCommand("Normal")
            ' Stores only the combo index; SelKeyBoardType is set from it on the next
            ' VisibleChanged.
            ONScrLanguage.lastIndex = ComboBox1.SelectedIndex

        End If

    End Sub
    Private Sub chOnTop_CheckedChanged(sender As Object, e As System.EventArgs) Handles chOnTop.CheckedChanged
        ' Passes the current check state, so subscribers receive True when the box is checked and
        ' False when it is cleared.
        RaiseEvent OntopOk(chOnTop.Checked)

    End Sub

End Class
