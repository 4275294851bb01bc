' Declares the designer-side part of a Windows Forms user control. It releases the control's
' component container when the control is disposed, and it exposes a public OntopOk event plus a
' numbered series of osk events, each with its own delegate type. Handlers attach to these events
' from outside, and only this class can raise them.
Imports ModelPhonetic
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class OnScrKey
    Inherits System.Windows.Forms.UserControl

    'OnScrKey overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when disposing is True. On the finalizer path, where
        ' disposing is False, the container is skipped. The Nothing check covers a control whose
        ' designer never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last, after the owned components are released. This lets UserControl
        ' tear down its own handle and child controls whichever path called Dispose.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Only code inside this class can raise this event, through RaiseEvent. Subscribers use
    ''' AddHandler or a WithEvents field.
    ''' </summary>
    Public Event OntopOk As OntopOkEventHandler
    ''' <summary>
    ''' Shadows hides any inherited member of the same name instead of overriding it, so a reference
    ''' typed as the base UserControl does not reach these events. Each numbered event has its own
    ''' delegate type, so every handler must match that type's signature.
    ''' </summary>
    Public Shadows Event osk1 As osk1EventHandler
    Public Shadows Event osk2 As osk2EventHandler
    Public Shadows Event osk3 As osk3EventHandler
    Public Shadows Event osk4 As osk4EventHandler
    Public Shadows Event osk5 As osk5EventHandler
    Public Shadows Event osk6 As osk6EventHandler
    Public Shadows Event osk7 As osk7EventHandler
    Public Shadows Event osk8 As osk8EventHandler
    Public Shadows Event osk9 As osk9EventHandler
    Public Shadows Event osk10 As osk10EventHandler
    Public Shadows Event osk11 As osk11EventHandler
    Public Shadows Event osk12 As osk12EventHandler
    Public Shadows Event osk13 As osk13EventHandler
    Public Shadows Event osk14 As osk14EventHandler
    Public Shadows Event osk15 As osk15EventHandler
    Public Shadows Event osk16 As osk16EventHandler
    Public Shadows Event osk17 As osk17EventHandler
    Public Shadows Event osk18 As osk18EventHandler
    Public Shadows Event osk19 As osk19EventHandler
    Public Shadows Event osk20 As osk20EventHandler
    Public Shadows Event osk21 As osk21EventHandler
    Public Shadows Event osk22 As osk22EventHandler
    Public Shadows Event osk23 As osk23EventHandler
    Public Shadows Event osk24 As osk24EventHandler
    Public Shadows Event osk25 As osk25EventHandler
    Public Shadows Event osk26 As osk26EventHandler
    Public Shadows Event osk27 As osk27EventHandler
    Public Shadows Event osk28 As osk28EventHandler
    Public Shadows Event osk29 As osk29EventHandler
    Public Shadows Event osk30 As osk30EventHandler
    Public Shadows Event osk31 As osk31EventHandler
    Public Shadows Event osk32 As osk32EventHandler
    Public Shadows Event osk33 As osk33EventHandler
    Public Shadows Event osk34 As osk34EventHandler
    Public Shadows Event osk35 As osk35EventHandler
    Public Shadows Event osk36 As osk36EventHandler
    Public Shadows Event osk37 As osk37EventHandler
    Public Shadows Event osk38 As osk38EventHandler
    Public Shadows Event osk39 As osk39EventHandler
    Public Shadows Event osk40 As osk40EventHandler
    Public Shadows Event osk41 As osk41EventHandler
    Public Shadows Event osk42 As osk42EventHandler
    Public Shadows Event osk43 As osk43EventHandler
    Public Shadows Event osk44 As osk44EventHandler
    Public Shadows Event osk45 As osk45EventHandler
    Public Shadows Event osk46 As osk46EventHandler
    Public Shadows Event osk47 As osk47EventHandler
    Public Shadows Event osk48 As osk48EventHandler
    Public Shadows Event osk49 As osk49EventHandler
    Public Shadows Event osk50 As osk50EventHandler
    Public Shadows Event osk51 As osk51EventHandler
    Public Shadows Event osk52 As osk52EventHandler
    Public Shadows Event osk53 As osk53EventHandler
    Public Shadows Event osk54 As osk54EventHandler
    Public Shadows Event osk57 As osk57EventHandler
    Public Shadows Event osk58 As osk58EventHandler
    Public Shadows Event osk59 As osk59EventHandler
    Public Shadows Event osk60 As osk60EventHandler
    Public Shadows Event osk61 As osk61EventHandler

End Class
