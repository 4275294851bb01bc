Imports Accessibility
Imports System.Runtime.InteropServices

''' <summary>
''' Reads accessibility properties for screen points and windows, and draws XOR outlines straight
''' onto the desktop device context. All coordinates taken and returned are screen pixels.
''' </summary>
Module Accessibility

#Region "Component Object Model declarations"
    ' Constants for default interfaces. 
    Private Const OBJID_CLIENT As Integer = &HFFFFFFFC '-4
#End Region

#Region " Windows API declarations "

    ' Constants for the API calls 
    Private Const CHILDID_SELF As Integer = 0
    Private Const CHILDID_1 As Integer = 1
    ''' <summary>
    ''' Eight-digit hex literals are Integer in VB, so &amp;HFFFFFFFD is -3, the signed object id
    ''' the API expects.
    ''' </summary>
    Private Const OBJID_MENU As Integer = &HFFFFFFFD '-3
    Private Const OBJID_NATIVEOM As Integer = &HFFFFFFF0 '-16
    Private Const OBJID_SYSMENU As Integer = &HFFFFFFFF '-1
    Private Const OBJID_TITLEBAR As Integer = &HFFFFFFFE '-2
    Private Const OBJID_WINDOW As Integer = &H0
    Private Const OBJID_VSCROLL As Integer = &HFFFFFFFB '-5
    Private Const OBJID_HSCROLL As Integer = &HFFFFFFFA '-6
    Private Const OBJID_SIZEGRIP As Integer = &HFFFFFFF9 '-7
    Private Const OBJID_CARET As Integer = &HFFFFFFF8 '-8
    Private Const OBJID_CURSOR As Integer = &HFFFFFFF7 '-9
    Private Const OBJID_ALERT As Integer = &HFFFFFFF6 '-10
    Private Const OBJID_SOUND As Integer = &HFFFFFFF5 '-11

    ' properties of objects
    Public Structure ACCOBJINFO
        ''' <summary>
        ''' Position and Size describe the object itself. ItemPosition and ItemSize describe the
        ''' child element hit by a point; only GetObjectFromPoint fills them, and they stay zero in
        ''' GetFormControls results.
        ''' </summary>
        Public Text As String
        Public Value As String
        Public DefaultAction As String
        Public KeyShortcut As String
        Public Description As String
        Public Help As String
        Public State As Double
        Public Selection As Double
        Public Parent As IAccessible
        Public Position As POINTAPI
        Public Size As System.Drawing.Size
        Public ItemPosition As POINTAPI
        Public ItemSize As System.Drawing.Size
    End Structure

    ''' <summary>
    ''' The field order matches the Win32 RECT layout so it can be passed ByRef. rRight and rBottom
    ''' are exclusive, so a 100-pixel-wide box at left 10 has rRight 110.
    ''' </summary>
    Public Structure RECT
        Public rLeft As Integer
        Public rTop As Integer
        Public rRight As Integer
        Public rBottom As Integer
    End Structure

    Structure POINTAPI
        Public x As Integer
        Public y As Integer
    End Structure

    ''' <summary>
    ''' Handles are 32-bit Integer in these declarations, so an IntPtr handle must be converted with
    ''' ToInt32 before it is passed.
    ''' </summary>
    Private Declare Function apiAccessibleObjectFromWindow Lib "oleacc" Alias "AccessibleObjectFromWindow" (ByVal Hwnd As Integer, ByVal dwId As Integer, ByRef riid As System.Guid, ByRef ppacc As IAccessible) As Integer
    ''' <summary>
    ''' pcObtained receives how many entries were actually filled, which can be fewer than
    ''' cChildren. Loops over the result use that count.
    ''' </summary>
    Private Declare Function apiAccessibleChildren Lib "oleacc" Alias "AccessibleChildren" (ByVal paccContainer As IAccessible, ByVal iChildStart As Integer, ByVal cChildren As Integer, <Out> ByVal rgvarChildren() As Object, ByRef pcObtained As Integer) As UInteger
    Private Declare Function apiAccessibleObjectFromPoint Lib "oleacc" Alias "AccessibleObjectFromPoint" (ByVal pt As POINTAPI, ByRef ppacc As IAccessible, ByRef pvarChild As Object) As Integer
    Private Declare Function apiGetCursorPos Lib "user32" Alias "GetCursorPos" (ByRef lpPoint As POINTAPI) As Boolean
    ''' <summary>
    ''' The A-suffixed entry points take ANSI text. VB marshals the ByVal String buffer as ANSI and
    ''' copies the written characters back into it.
    ''' </summary>
    Private Declare Function apiGetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer
    Private Declare Function apiGetWindowTextLength Lib "user32" Alias "GetWindowTextLengthA" (ByVal hWnd As Integer) As Integer
    Declare Function apiFindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, ByVal lpsz1 As String, ByVal lpsz2 As String) As Integer
    Private Declare Function apiDrawFocusRect Lib "user32" Alias "DrawFocusRect" (ByVal hDC As Integer, ByRef lpRect As RECT) As Boolean
    Private Declare Function apiGetDC Lib "user32" Alias "GetDC" (ByVal hWnd As Integer) As Integer
    Private Declare Function apiGetWindowDC Lib "user32" Alias "GetWindowDC" (ByVal hwnd As Integer) As Integer
    Private Declare Function apiReleaseDC Lib "user32" Alias "ReleaseDC" (ByVal hwnd As Integer, ByVal hdc As Integer) As Boolean
    Private Declare Function apiSetRect Lib "user32" Alias "SetRect" (ByRef lpRect As RECT, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer) As Boolean
    Private Declare Function apiGetWindowRect Lib "user32" Alias "GetWindowRect" (ByVal hWnd As Integer, ByRef lpRect As RECT) As Boolean
    Private Declare Function apiWindowFromPoint Lib "user32" Alias "WindowFromPoint" (ByVal xyPoint As POINTAPI) As Integer
    Private Declare Function apiGetParent Lib "user32" Alias "GetParent" (ByVal hWnd As Integer) As Integer
    Private Declare Function apiGetClassName Lib "user32" Alias "GetClassNameA" (ByVal hWnd As Integer, ByVal lpClassName As String, ByVal nMaxCount As Integer) As Integer
    Private Declare Function apiGetDesktopWindow Lib "user32" Alias "GetDesktopWindow" () As Integer
#End Region

    Private IID_IAccessible As System.Guid
    Private IID_IDispatch As System.Guid

    ''' <summary>
    ''' A point of (0,0) means use the cursor position, so the real top-left pixel cannot be
    ''' queried. Under On Error Resume Next, a failing property read leaves that field at its
    ''' default and the structure is still returned.
    ''' </summary>
    Public Function GetObjectFromPoint(ByVal pt As POINTAPI) As ACCOBJINFO
        ' returns the information for the object at the specified screen location
        On Error Resume Next
        Dim pAccessible As IAccessible
        Dim vChild As Object
        Dim accObj As New ACCOBJINFO
        pAccessible = Nothing
        vChild = Nothing

        Dim objitem As New ACCOBJINFO

        If pt.x = 0 And pt.y = 0 Then
            apiGetCursorPos(pt)
        End If

        ' vChild receives either the self id or the id of a simple child element. Passing it to
        ' the reads below makes them describe the element under the point rather than its
        ' container.
        apiAccessibleObjectFromPoint(pt, pAccessible, vChild)
        accObj.Text = pAccessible.accName(vChild)
        accObj.Value = pAccessible.accValue(vChild)
        accObj.DefaultAction = pAccessible.accDefaultAction(vChild)
        accObj.KeyShortcut = pAccessible.accKeyboardShortcut(vChild)
        accObj.Description = pAccessible.accDescription(vChild)
        accObj.Help = pAccessible.accHelp(vChild)
        accObj.State = pAccessible.accState(vChild)
        accObj.Selection = pAccessible.accSelection
        accObj.Parent = pAccessible.accParent
        ' accLocation returns left, top, width and height through its first four arguments. Each
        ' call keeps one pair and sends the other to literal zeros. CHILDID_SELF selects the object
        ' itself, while the calls further down pass vChild.
        pAccessible.accLocation(accObj.Position.x, accObj.Position.y, 0, 0, CHILDID_SELF)
        pAccessible.accLocation(0, 0, accObj.Size.Width, accObj.Size.Height, CHILDID_SELF)

        pAccessible.accLocation(accObj.ItemPosition.x, accObj.ItemPosition.y, 0, 0, vChild)
        pAccessible.accLocation(0, 0, accObj.ItemSize.Width, accObj.ItemSize.Height, vChild)

        pAccessible = Nothing
        vChild = Nothing
        Return accObj
    End Function

    ''' <summary>
    ''' Returns Nothing when the window has no title. Otherwise it finds the direct accessible child
    ''' named like the window title and returns the properties of that child's children. It also
    ''' draws an outline on screen around every direct child.
    ''' </summary>
    Public Function GetFormControls(ByVal hwnd As Integer) As ACCOBJINFO()
        ' returns an array of ACCOBJINFO containing all objects associated with the
        ' form whose window handle is passed in
        On Error Resume Next
        Dim pAccessForm As IAccessible = Nothing
        Dim pAccessProj As IAccessible = Nothing
        Dim lngCount As Integer
        Dim lngObjs As Integer
        Dim i As Integer
        Dim AccessObjects As ACCOBJINFO()
        Dim FormChildren() As IAccessible = Nothing
        Dim FormControls() As IAccessible = Nothing
        Dim frmText As String

        Dim left As Integer
        Dim top As Integer
        Dim width As Integer
        Dim height As Integer
        Dim i3 As Integer

        ' get the name of the form from the window handle 
        frmText = GetWindowText(hwnd)
        ' if the name returned is nothing then exit
        If frmText = "" Then Return Nothing
        ' get the accessible object from the window handle
        apiAccessibleObjectFromWindow(hwnd, OBJID_WINDOW, IID_IAccessible, pAccessForm)
        ' get the number of child windows associated with the form
        lngCount = pAccessForm.accChildCount
        ' get all children of the form
        ReDim FormChildren(lngCount - 1)
        ' lngObjs is the count actually returned, so the loop uses it rather than lngCount.
        apiAccessibleChildren(pAccessForm, 0, lngCount, FormChildren, lngObjs)
        For i = 0 To lngObjs - 1
            Debug.WriteLine(FormChildren(i).accName(Reflection.Missing.Value))
            ' When several children carry the window title, the last one wins and lngCount takes
            ' its child count.
            If FormChildren(i).accName(Reflection.Missing.Value) = frmText Then
                pAccessProj = FormChildren(i)
                lngCount = pAccessProj.accChildCount
            End If
            ' The outputs come back as left, top, width, height, the same order DrawRectangle
            ' takes.
            FormChildren(i).accLocation(left, top, width, height)

            DrawRectangle(left, top, width, height)
            Debug.WriteLine(left.ToString & "," & top.ToString & "," & width.ToString & "," & height.ToString)
        Next
        ' A count of 0 gives ReDim FormControls(-1), which is an empty array.
        ReDim FormControls(lngCount - 1)
        ' With no child named like the title the call fails, and the cleared count gives an empty
        ' array rather than the first call's count.
        lngObjs = 0
        apiAccessibleChildren(pAccessProj, 0, lngCount, FormControls, lngObjs)
        ReDim AccessObjects(lngObjs - 1)
        For i3 = 0 To lngObjs - 1
            AccessObjects(i3).Text = FormControls(i3).accName
            AccessObjects(i3).Value = FormControls(i3).accValue
            AccessObjects(i3).DefaultAction = FormControls(i3).accDefaultAction
            AccessObjects(i3).KeyShortcut = FormControls(i3).accKeyboardShortcut
            AccessObjects(i3).Description = FormControls(i3).accDescription
            AccessObjects(i3).Help = FormControls(i3).accHelp
            AccessObjects(i3).State = FormControls(i3).accState
            AccessObjects(i3).Selection = FormControls(i3).accSelection
            AccessObjects(i3).Parent = FormControls(i3).accParent
            ' CHILDID_SELF reads each control's own bounds in screen pixels.
            FormControls(i3).accLocation(AccessObjects(i3).Position.x, AccessObjects(i3).Position.y, 0, 0, CHILDID_SELF)
            FormControls(i3).accLocation(0, 0, AccessObjects(i3).Size.Width, AccessObjects(i3).Size.Height, CHILDID_SELF)
        Next
        ' exit and return the FormControls array
        pAccessForm = Nothing
        pAccessProj = Nothing
        FormChildren = Nothing
        FormControls = Nothing
        Return AccessObjects
    End Function

    ''' <summary>
    ''' The buffer is the text length plus 4 so the terminating null fits. The result is cut to the
    ''' count actually copied; for example, a 10-character title gives a 14-character buffer and a
    ''' 10-character result. An untitled window or invalid handle gives an empty string.
    ''' </summary>
    Private Function GetWindowText(ByVal hwnd As Integer) As String
        On Error Resume Next
        ' returns the text of passed in window handle
        Dim strTemp As String
        Dim lngTest As Integer
        Dim lngLen As Integer
        strTemp = ""
        lngLen = apiGetWindowTextLength(hwnd) + 4
        strTemp = strTemp.PadLeft(lngLen)
        lngTest = apiGetWindowText(hwnd, strTemp, lngLen)
        strTemp = strTemp.Substring(0, lngTest)
        Return strTemp
    End Function

    Private Function GetWindowClass(ByVal hwnd As Integer) As String

        ' At most 259 characters come back, since one of the 260 slots holds the terminating null.
        Dim strTemp As String
        Dim lngTest As Integer
        strTemp = ""
        ' create a buffer to hold the class name of the window
        strTemp = strTemp.PadLeft(260)
        ' get the class name of the window
        lngTest = apiGetClassName(hwnd, strTemp, 260)
        ' return the class name of the window
        strTemp = strTemp.Substring(0, lngTest)
        Return strTemp
    End Function

    ''' <summary>
    ''' Returns False when no window DC is available or the window rectangle cannot be read. Once
    ''' obtained, the DC is released on both paths.
    ''' </summary>
    Private Function DrawFocus(ByVal hwnd As Integer) As Boolean
        ' this draws a focus rectangle around the outside of the window whose hwnd is passed in
        On Error Resume Next
        Dim hdc As Integer
        Dim rc As RECT
        ' A window DC covers the whole window, frame included, with its origin at the window's
        ' top-left corner. The rectangle below is shifted there and keeps its size:
        ' (100,50)-(400,250) becomes (0,0)-(300,200).
        hdc = apiGetWindowDC(hwnd)
        If hdc = 0 Then Return False
        ' get the from window rectangle
        If apiGetWindowRect(hwnd, rc) Then
            ' set the left and top values of the rect to 0 and draw the focus rectangle
            apiSetRect(rc, 0, 0, rc.rRight - rc.rLeft, rc.rBottom - rc.rTop)
            DrawFocus = apiDrawFocusRect(hdc, rc)
        Else
            DrawFocus = False
        End If
        apiReleaseDC(hwnd, hdc)
    End Function

    ''' <summary>
    ''' Draws on the desktop window's DC, so the outline sits over whatever is on screen until
    ''' something repaints or the same rectangle is drawn again. The return value is the ReleaseDC
    ''' result, not whether drawing succeeded.
    ''' </summary>
    Public Function DrawRectangle(ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer) As Boolean
        ' just like the DrawFocus feature above except you can specify a rectangle in the
        ' screen coordinate space to draw a focus rectangle around
        On Error Resume Next
        Dim dhdc As Integer
        Dim wrc As RECT
        Dim wtox As Integer
        Dim rc As RECT
        Dim dwr As Integer
        rc = Nothing
        wrc = Nothing
        wtox = WindowFromPoint(New POINTAPI() With {.x = left + 1, .y = top + 1})
        dwr = apiGetDesktopWindow
        dhdc = apiGetWindowDC(dwr)
        If dhdc = 0 Then Return False
        ' get the form window rectangle
        If apiGetWindowRect(dwr, wrc) Then
            ' get the bounding rectangle and subtract the windows origin from it
            rc.rLeft = left - wrc.rLeft
            ' Subtracting the desktop origin maps screen coordinates to DC coordinates. With the
            ' desktop at 0,0, left 10 and width 100 give rLeft 10 and rRight 110.
            rc.rTop = top - wrc.rTop
            rc.rBottom = (top - wrc.rTop) + height
            rc.rRight = (left - wrc.rLeft) + width
            ' draw the rectangle and also call it twice against the form to ensure the border is 1 point thick
            apiDrawFocusRect(dhdc, rc)
            ' DrawFocusRect draws with XOR, so the two calls on this enlarged rectangle cancel
            ' each other and only the first outline stays. Drawing the first rectangle again
            ' erases it.
            rc.rLeft = rc.rLeft - 1
            rc.rTop = rc.rTop - 1
            rc.rBottom = rc.rBottom + 1
            rc.rRight = rc.rRight + 1
            apiDrawFocusRect(dhdc, rc)
            apiDrawFocusRect(dhdc, rc)
            Return apiReleaseDC(dwr, dhdc)
        Else
            Return apiReleaseDC(dwr, dhdc)
        End If
    End Function

    ''' <summary>
    ''' A point of (0,0) means use the cursor position. Returns 0 when that position cannot be read
    ''' or no window is at the point.
    ''' </summary>
    Private Function WindowFromPoint(ByVal pt As POINTAPI) As Integer
        ' returns the window handle for the specified screen location
        On Error Resume Next
        If pt.x = 0 And pt.y = 0 Then
            If apiGetCursorPos(pt) Then
                Return apiWindowFromPoint(pt)
            Else
                Return 0
            End If
        Else
            Return apiWindowFromPoint(pt)
        End If
    End Function

End Module
