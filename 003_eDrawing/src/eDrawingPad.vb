Imports ComponentFactory.Krypton.Toolkit
Imports Lcad
Imports Telerik.WinControls
Imports System.Drawing
Imports System.IO
Imports eDrawing.eDGeneral
Imports eDrawing.eDLayer
Imports eDrawing.eDLineType


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDrawingPad
    Inherits System.Windows.Forms.UserControl

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base UserControl is always disposed, even if disposing
        ' the component container throws. Without it, a failure in components.Dispose would skip
        ' the base cleanup.
        Try
            ' When disposing is False the call comes from the finalizer. Other managed objects may
            ' already be finalized then, so the container is only touched on an explicit Dispose.
            ' components stays Nothing when the designer adds no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run last so the control's own handle and child controls are released after
            ' the components they may reference.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents eDKmBlock As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmColors As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDrgParameter As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

#Region "eDrawingPad: Initialize"
    ''' <summary>
    ''' These fields are Public, so code outside the control can read and replace them at any time.
    ''' The IntPtr fields start as IntPtr.Zero until eDCreateDRGPAD sets the window, drawing and
    ''' props on Load; eDBhCmd starts at 0.
    ''' </summary>
    Public eDBWind As IntPtr, eDBDraw As IntPtr, eDBBlock As IntPtr, eDBProp As IntPtr, eDBhCmd As Integer
    Private eDBCheck As Boolean, eDBEvent As F_LCEVENT
    ''' <summary>
    ''' Both flags start False on every new instance. Code that reads them before any assignment
    ''' will see no pending change.
    ''' </summary>
    Private eDBEventPropertyChange As Boolean = False, eDBIsDrawingChanged As Boolean = False
    ''' <summary>
    ''' The MemoryStream is created by a field initializer. In Visual Basic this runs before the
    ''' constructor body, so the stream exists before InitializeComponent. eDBCodeString and
    ''' eDBCommandDesc start as Nothing, not as empty strings.
    ''' </summary>
    Private eDBKDockableNavigatorWidth As IntPtr, eDBMemoryStream As MemoryStream = New MemoryStream, eDBCodeString As String, eDBCommandDesc As String
    ''' <summary>
    ''' The array stays Nothing until something assigns it. Code that reads its Length must handle
    ''' Nothing first.
    ''' </summary>
    Private eDBDrawingData() As Byte
    ''' <summary>
    ''' Each eDrawingPad gets its own eDrawingPopUp instance. Like the stream above, it is created
    ''' by the field initializer before InitializeComponent runs.
    ''' </summary>
    Private eDPopUpForm As eDrawingPopUp = New eDrawingPopUp
    ''' <summary>
    ''' This is a Public field, not a property, so any caller can overwrite it with no notification.
    ''' It starts as Nothing.
    ''' </summary>
    Public eDDeletedBlockName As String
    ''' <summary>
    ''' In Visual Basic, RaiseEvent with no subscribers does nothing. Raising this event therefore
    ''' needs no check for attached handlers.
    ''' </summary>
    Public Event eDDeletedBlock As eDDeletedBlockEventHandler

    ''' <summary>
    ''' The child controls, button specs and context menus only exist after InitializeComponent
    ''' returns. Any setup that touches them must come after this call, not before it, and not in
    ''' field initializers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region


End Class
