' Stand-in for the LiteCAD engine (module Lcad): a plain in-memory engine that draws nothing.
' It keeps windows, drawings, property windows and events as handles with property bags,
' remembers each window's last command and argument, keeps a window's drawing in its property
' 324, marks the drawing modified (3005) when a drawing or editing command runs and then calls
' the procedure registered for event type 112; DrwSave writes a drawing's entities to a file and
' DrwInsert reads such a file back.
Imports System.Collections.Generic
Imports System.IO

Public Delegate Sub F_LCEVENT(ByVal hEvent As IntPtr)

Public Module Lcad
    Public ReadOnly LC_HANDLE_NULL As IntPtr = IntPtr.Zero

    Private Const FileHeader As String = "LCAD-STAND-IN DRAWING 1"
    Private ReadOnly Props As New Dictionary(Of Integer, Dictionary(Of Integer, Object)) From {{0, New Dictionary(Of Integer, Object)}}
    Private ReadOnly Kinds As New Dictionary(Of Integer, String)
    Private ReadOnly Entities As New Dictionary(Of Integer, List(Of String))
    Private ReadOnly LastCommands As New Dictionary(Of Integer, Integer())
    Private ReadOnly EventProcs As New Dictionary(Of Integer, F_LCEVENT)
    Private NextHandle As Integer = 1

    ''' <summary>True between Initialize and Uninitialize.</summary>
    Public ReadOnly Property IsInitialized As Boolean

    Private Function NewObject(kind As String) As IntPtr
        Dim h As Integer = NextHandle
        NextHandle += 1
        Props(h) = New Dictionary(Of Integer, Object)
        Kinds(h) = kind
        Return New IntPtr(h)
    End Function

    Private Sub DeleteObject(h As IntPtr)
        Props.Remove(h.ToInt32())
        Kinds.Remove(h.ToInt32())
        Entities.Remove(h.ToInt32())
        LastCommands.Remove(h.ToInt32())
    End Sub

    ''' <summary>The kind of a live handle ("window", "drawing", "props", "event", "block") or Nothing.</summary>
    Public Function ObjectKind(h As IntPtr) As String
        Dim kind As String = Nothing
        Kinds.TryGetValue(h.ToInt32(), kind)
        Return kind
    End Function

    ''' <summary>The last command given to a window and its argument, or Nothing.</summary>
    Public Function WndLastCommand(hLcWnd As IntPtr) As Integer()
        Dim cmd As Integer() = Nothing
        LastCommands.TryGetValue(hLcWnd.ToInt32(), cmd)
        Return cmd
    End Function

    ''' <summary>The entities (one line each) a drawing holds.</summary>
    Public Function DrwEntities(hDrw As IntPtr) As IList(Of String)
        Return Entities(hDrw.ToInt32()).AsReadOnly()
    End Function

    Public Function Initialize() As Boolean
        _IsInitialized = True
        Return True
    End Function

    ''' <summary>
    ''' bSaveCfg is ignored and no configuration is written; only the initialized flag is cleared,
    ''' whereas LiteCAD can save its configuration here.
    ''' </summary>
    Public Function Uninitialize(bSaveCfg As Boolean) As Boolean
        _IsInitialized = False
        Return True
    End Function

    Public Function CreateWindow(hParentWnd As IntPtr, Style As Integer) As IntPtr
        Dim h = NewObject("window")
        PropPutInt(h, 259, Style)
        Return h
    End Function

    Public Function CreateDrawing() As IntPtr
        Dim h = NewObject("drawing")
        Entities(h.ToInt32()) = New List(Of String)
        Return h
    End Function

    Public Function CreateProps(hParentWnd As IntPtr) As IntPtr
        Return NewObject("props")
    End Function

    Public Sub DeleteProps(hProps As IntPtr)
        DeleteObject(hProps)
    End Sub

    Public Sub DeleteWindow(hLcWnd As IntPtr)
        DeleteObject(hLcWnd)
    End Sub

    Public Sub DeleteDrawing(hDrw As IntPtr)
        DeleteObject(hDrw)
    End Sub

    ''' <summary>
    ''' WndResize, PropsResize and WndRedraw do nothing here because no window exists, whereas
    ''' LiteCAD moves and repaints its native windows.
    ''' </summary>
    Public Sub WndResize(hLcWnd As IntPtr, Left As Integer, Top As Integer, Width As Integer, Height As Integer)
    End Sub

    Public Sub PropsResize(hProps As IntPtr, Left As Integer, Top As Integer, Width As Integer, Height As Integer)
    End Sub

    Public Sub WndSetProps(hLcWnd As IntPtr, hProps As IntPtr)
        PropPutHandle(hLcWnd, 325, hProps)
    End Sub

    Public Sub WndRedraw(hLcWnd As IntPtr)
    End Sub

    ''' <summary>Draw (2xx) and editing (3xx) commands change the window's drawing.</summary>
    Public Function WndExeCommand(hLcWnd As IntPtr, Command As Integer, Param As Integer) As Boolean
        LastCommands(hLcWnd.ToInt32()) = {Command, Param}
        Dim hDrw = PropGetHandle(hLcWnd, 324)
        If Command >= 200 AndAlso Command < 400 AndAlso Entities.ContainsKey(hDrw.ToInt32()) Then
            Entities(hDrw.ToInt32()).Add(Command & "," & Param)
            PropPutBool(hDrw, 3005, True)
            RaiseEngineEvent(112, hLcWnd)
        End If
        Return True
    End Function

    Private Sub RaiseEngineEvent(eventType As Integer, hLcWnd As IntPtr)
        Dim proc As F_LCEVENT = Nothing
        If Not EventProcs.TryGetValue(eventType, proc) Then Return
        Dim hEvent = NewObject("event")
        PropPutInt(hEvent, 12001, eventType)
        PropPutHandle(hEvent, 12004, hLcWnd)
        proc(hEvent)
        DeleteObject(hEvent)
    End Sub

    Private Sub Attach(hDrw As IntPtr, hLcWnd As IntPtr)
        If Props.ContainsKey(hLcWnd.ToInt32()) Then PropPutHandle(hLcWnd, 324, hDrw)
    End Sub

    Public Function DrwNew(hDrw As IntPtr, szFileName As String, hLcWnd As IntPtr) As Boolean
        If Not Entities.ContainsKey(hDrw.ToInt32()) Then Return False
        Entities(hDrw.ToInt32()).Clear()
        PropPutBool(hDrw, 3005, False)
        PropPutStr(hDrw, 3002, szFileName)
        Attach(hDrw, hLcWnd)
        Return True
    End Function

    ''' <summary>
    ''' Overlay is ignored, and only files in this stub's own text form (header line, then one
    ''' entity per line) are read; the lines are appended without clearing, and the modified flag is
    ''' left as it was.
    ''' </summary>
    Public Function DrwInsert(hDrw As IntPtr, szFileName As String, Overlay As Integer, hLcWnd As IntPtr) As Boolean
        If Not Entities.ContainsKey(hDrw.ToInt32()) OrElse Not File.Exists(szFileName) Then Return False
        Dim lines = File.ReadAllLines(szFileName)
        If lines.Length = 0 OrElse lines(0) <> FileHeader Then Return False
        Entities(hDrw.ToInt32()).AddRange(lines.Skip(1))
        PropPutStr(hDrw, 3002, szFileName)
        Attach(hDrw, hLcWnd)
        Return True
    End Function

    ''' <summary>
    ''' bBakFile is ignored, so no backup copy is made, and the file holds this stub's text form
    ''' rather than a LiteCAD drawing format.
    ''' </summary>
    Public Function DrwSave(hDrw As IntPtr, szFileName As String, bBakFile As Boolean, hLcWnd As IntPtr) As Boolean
        If Not Entities.ContainsKey(hDrw.ToInt32()) Then Return False
        File.WriteAllLines(szFileName, {FileHeader}.Concat(Entities(hDrw.ToInt32())))
        PropPutBool(hDrw, 3005, False)
        Return True
    End Function

    Private Sub PropPut(hObject As IntPtr, PropId As Integer, value As Object)
        Dim bag As Dictionary(Of Integer, Object) = Nothing
        If Props.TryGetValue(hObject.ToInt32(), bag) Then bag(PropId) = value
    End Sub

    Private Function PropGet(hObject As IntPtr, PropId As Integer) As Object
        Dim bag As Dictionary(Of Integer, Object) = Nothing, value As Object = Nothing
        If Props.TryGetValue(hObject.ToInt32(), bag) Then bag.TryGetValue(PropId, value)
        Return value
    End Function

    Public Sub PropPutBool(hObject As IntPtr, PropId As Integer, bValue As Boolean)
        PropPut(hObject, PropId, bValue)
    End Sub

    Public Sub PropPutInt(hObject As IntPtr, PropId As Integer, Value As Integer)
        PropPut(hObject, PropId, Value)
    End Sub

    Public Sub PropPutFloat(hObject As IntPtr, PropId As Integer, Value As Double)
        PropPut(hObject, PropId, Value)
    End Sub

    Public Sub PropPutStr(hObject As IntPtr, PropId As Integer, Value As String)
        PropPut(hObject, PropId, Value)
    End Sub

    Public Sub PropPutHandle(hObject As IntPtr, PropId As Integer, Value As IntPtr)
        PropPut(hObject, PropId, Value)
    End Sub

    Private Function ToNumber(value As Object) As Double
        If value Is Nothing Then Return 0
        If TypeOf value Is IntPtr Then Return CType(value, IntPtr).ToInt64()
        If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
        Dim d As Double
        Double.TryParse(value.ToString(), d)
        Return d
    End Function

    Public Function PropGetBool(hObject As IntPtr, PropId As Integer) As Boolean
        Return ToNumber(PropGet(hObject, PropId)) <> 0
    End Function

    Public Function PropGetInt(hObject As IntPtr, PropId As Integer) As Integer
        Return CInt(ToNumber(PropGet(hObject, PropId)))
    End Function

    Public Function PropGetFloat(hObject As IntPtr, PropId As Integer) As Double
        Return ToNumber(PropGet(hObject, PropId))
    End Function

    Public Function PropGetStr(hObject As IntPtr, PropId As Integer) As String
        Dim value = PropGet(hObject, PropId)
        Return If(value Is Nothing, "", value.ToString())
    End Function

    Public Function PropGetHandle(hObject As IntPtr, PropId As Integer) As IntPtr
        Return New IntPtr(CLng(ToNumber(PropGet(hObject, PropId))))
    End Function

    Public Function EventSetProc(EventType As Integer, Proc As F_LCEVENT, hParam As IntPtr, nParam As Integer) As Boolean
        EventProcs(EventType) = Proc
        Return True
    End Function

    Public Sub EventReturnCode(Code As Integer)
    End Sub

    ''' <summary>Makes a point with the given coordinates and returns its handle.</summary>
    Public Function BlockAddPoint(hBlock As IntPtr, X As Double, Y As Double) As IntPtr
        Dim hPt = NewObject("point")
        PropPutFloat(hPt, 12031, X)
        PropPutFloat(hPt, 12032, Y)
        Return hPt
    End Function

    Public Function BlockUpdate(hBlock As IntPtr, bUpdateExt As Boolean, hEntity As IntPtr) As Boolean
        Return True
    End Function
End Module
