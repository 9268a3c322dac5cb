Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports WW.Cad.Drawing
Imports WW.Cad.IO
Imports WW.Cad.Drawing.GDI
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Math

Public Class DxfView
    Inherits System.Windows.Forms.Form

    ' fields
    Dim m_model As DxfModel
    Dim m_graphics As GDIGraphics3D
    Dim m_zoomExtentsBounds As Bounds3D
    Dim m_zoomExtentsWidth As Double
    Dim m_isEditing As Boolean
    Dim m_isDragWindow As Boolean
    Dim m_mouseDownLocation As Point
    Dim m_mouseUpLocation As Point

    ' event
    Public Event EntitySelected As EventHandler(Of EntityEventArgs)

    Public Sub New()
        ' UserPaint and AllPaintingInWmPaint skip the separate background erase, and DoubleBuffer
        ' draws off-screen first, so resizing and repainting do not flicker.
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        ' Create a white background
        BackColor = Color.White
        ' Init some view variables
        m_zoomExtentsWidth = 150.0
    End Sub
    Private Sub StartPanning()
        DrawReversibleRectangle(m_mouseDownLocation, m_mouseUpLocation)
    End Sub


    ' overides/overloads
    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)

        ' m_graphics stays Nothing until a file has been opened, so resizing before that does
        ' nothing.
        If m_graphics IsNot Nothing Then
            ' Recalculate the bounds and invalidate
            m_graphics.SetViewport(ClientRectangle)
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Paint the DXF
        If m_model IsNot Nothing AndAlso m_graphics IsNot Nothing Then
            With e.Graphics
                .SmoothingMode = SmoothingMode.AntiAlias
                ' draw this the size of control and at 0,0
                Dim destination As Point() = _
                    New Point() {ClientRectangle.Location, New Point(ClientRectangle.Right, ClientRectangle.Top), _
                        New Point(ClientRectangle.Left, ClientRectangle.Bottom)}
                ' The three destination points are the upper-left, upper-right and lower-left
                ' corners, and 3 is their count; GDI+ infers the fourth corner. The source
                ' rectangle is the whole client area, so the bitmap is drawn 1:1 at 0,0.
                Gdip.GdipDrawImagePointsRect(.GetHdc(), m_graphics.BitmapHandle, destination, 3, _
                    ClientRectangle.Left, ClientRectangle.Top, ClientRectangle.Width, ClientRectangle.Height, GraphicsUnit.Pixel, Nothing, False _
                    , 0, 0)
                ' Must follow GetHdc in the same paint pass; while the HDC is held, the Graphics
                ' object cannot be drawn to.
                .ReleaseHdc()
            End With
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)

        ' Can only pan with right mouse button
        m_isDragWindow = (e.Button = Windows.Forms.MouseButtons.Right)

        ' Both points start at the press location, so the first rectangle has zero width and
        ' height.
        m_mouseDownLocation = e.Location
        m_mouseUpLocation = e.Location

        StartPanning()
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Update edit mode flag
        m_isEditing = False

        m_mouseUpLocation = e.Location
        ' A left click on an entity selects it
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim clicked As DxfEntity = EntityAt(e.Location, Nothing)
            If clicked IsNot Nothing Then RaiseEvent EntitySelected(Me, New EntityEventArgs(clicked))
        End If
        ' Make sure it paints once
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
    End Sub
    Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
        MyBase.OnMouseWheel(e)

        ' Default to Zoom in
        Dim delta As Double = 1.5
        ' Heading in = delta + ive,  opposite = -ive
        If e.Delta > 0 Then
            ' A positive delta gives a factor of 1/1.5, about 0.667. Otherwise it stays 1.5.
            delta = 1 / delta
        End If
    End Sub


    ' privates
    Private Function GetViewTransform() As Matrix4D
        ' Return the current graphics to dc
        If m_graphics IsNot Nothing Then
            ' Before a file is opened there is no view, and Nothing is returned.
            Return m_graphics.ViewTransform.ToDC
        End If
        Return Nothing
    End Function

    ' The entity under a point of the view, the smallest one where several are; modelPoint is
    ' set to that point in the model.
    Friend Function EntityAt(location As Point, ByRef modelPoint As Point3D) As DxfEntity
        Dim toDC As Matrix4D = GetViewTransform()
        If toDC Is Nothing Then Return Nothing
        modelPoint = toDC.GetInverse().Transform(New Point3D(location.X, location.Y, 0))
        Dim found As DxfEntity = Nothing
        Dim foundArea As Single = Single.MaxValue
        For Each entity In m_model.ActiveLayout.Entities
            Dim bounds As Bounds3D = entity.Bounds
            Dim p1 As Point3D = toDC.Transform(bounds.Min)
            Dim p2 As Point3D = toDC.Transform(bounds.Max)
            Dim box As RectangleF = RectangleF.FromLTRB(CSng(Math.Min(p1.X, p2.X)), CSng(Math.Min(p1.Y, p2.Y)), _
                CSng(Math.Max(p1.X, p2.X)), CSng(Math.Max(p1.Y, p2.Y)))
            box.Inflate(3, 3)
            If box.Contains(location) AndAlso box.Width * box.Height < foundArea Then
                found = entity
                foundArea = box.Width * box.Height
            End If
        Next
        Return found
    End Function

    Protected Sub DrawReversibleRectangle(p1 As Point, p2 As Point)
        ' Convert the points to screen coordinates.
        Dim screenP1 As Point = PointToScreen(p1)
        Dim screenP2 As Point = PointToScreen(p2)

        ' Normalize the rectangle.
        Dim rc As Rectangle
        ' Example: p1 at screen (50,10) and p2 at (20,40) give X=20 and Width=30 here, and Y=10
        ' and Height=30 below.
        If screenP1.X < screenP2.X Then
            rc.X = screenP1.X
            rc.Width = screenP2.X - screenP1.X
        Else
            rc.X = screenP2.X
            rc.Width = screenP1.X - screenP2.X
        End If
        If screenP1.Y < screenP2.Y Then
            rc.Y = screenP1.Y
            rc.Height = screenP2.Y - screenP1.Y
        Else
            rc.Y = screenP2.Y
            rc.Height = screenP1.Y - screenP2.Y
        End If
    End Sub

    Private Sub ZoomExtents(s As Object, c As EventArgs)
        If m_graphics Is Nothing Then
            Return
        End If

        ' openFile sets m_model together with m_graphics, so it is not Nothing here.
        m_zoomExtentsBounds = m_model.Bounds
        ' Example: bounds spanning 30 by 40 units give a width of 50.
        m_zoomExtentsWidth = m_zoomExtentsBounds.DiagonalLength

        m_graphics.Set2DViewTo(m_zoomExtentsBounds)
        Invalidate()
    End Sub


    ' public functions
    ' the drawing that the view shows
    Public ReadOnly Property Document As DxfModel
        Get
            Return m_model
        End Get
    End Property

    ' repaints the view at once
    Public Shadows Sub Update()
        Invalidate()
        MyBase.Update()
    End Sub

    ' detaches it self from user and redraws
    Public Sub openFile(filename As String)
        Try
            Using reader As DxfReader = New DxfReader(filename)
                'Note that the model is shared with the view. Thereby changes in the model will 
                'automatically be visible in the view.
                m_model = DxfModel.Load(reader)
                ' The GDI view is sized to the client area at load time; later size changes reach
                ' it through OnResize.
                m_graphics = New GDIGraphics3D(ClientRectangle)
                m_graphics.Model = m_model
                AddHandler m_model.Updated, Sub(s, a) Invalidate()
                ZoomExtents(Me, EventArgs.Empty)
                Invalidate()
            End Using
        Catch ex As DxfError
            ' Only DxfError is caught here, and other exceptions reach the caller. If Load throws,
            ' m_model and m_graphics keep their earlier values.
            MessageBox.Show("Error when reading image file." & vbLf & vbLf & " Image should be a DXF, saved as Version R14.", _
                "Cannot Read Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' call by main view select
#Region "OTHER MENUS"
    Private Sub Options(s As Object, c As EventArgs)
    End Sub

    Private Sub Dimensions(s As Object, c As EventArgs)
    End Sub

    Private Sub ViewStyle(s As Object, c As EventArgs)
    End Sub

    Private Sub Filled(s As Object, c As EventArgs)
    End Sub

#End Region


    '-----------------
    ' used for creating test images
    Public Shared Sub CreateModelWithImage()
        Dim model As DxfModel = New DxfModel()
        Dim imageDefinition As ImageDefinition = New ImageDefinition(model)
        ' Relative paths resolve against the current working directory, two levels up.
        imageDefinition.FileName = "../../Images/dxf.jpg"

        Dim imageReactor As ImageReactor = New ImageReactor(model)
        ' The reactor and the image must both carry the definition's handle to link the picture
        ' file.
        imageReactor.ImageDefinitionHandle = imageDefinition.Handle

        Dim image As WW.Cad.Model.Entities.Image = New WW.Cad.Model.Entities.Image(model)
        image.ImageReactor = imageReactor
        image.LowerLeftCorner = New Point3D(0, 0, 0)
        ' The picture spans 200 by 125 drawing units from the origin, an aspect ratio of 1.6.
        image.UVector = New Vector3D(200, 0, 0)
        image.VVector = New Vector3D(0, 125, 0)
        image.ImageDefinitionHandle = imageDefinition.Handle

        model.ActiveLayout.Entities.Add(image)
        model.Create()
        DxfModel.Save("../../Images/dxf.dxf", model)
    End Sub

    Private Sub Hidden(s As Object, c As EventArgs)
    End Sub

    Private Sub Wire(s As Object, c As EventArgs)
    End Sub

End Class

''' <summary>
''' Lets a raw window handle be passed wherever Windows Forms expects an IWin32Window owner.
''' </summary>
Public Class WindowWrapper
    Implements IWin32Window
    ''' <param name="handle">Handle to wrap. This is the only parameter.</param>
    Public Sub New(handle As IntPtr)
        _hwnd = handle
    End Sub

    ''' <summary>
    ''' Original ptr.
    ''' </summary>
    Private ReadOnly Property Handle() As IntPtr Implements IWin32Window.Handle
        Get
            Return _hwnd
        End Get
    End Property

    Private _hwnd As IntPtr
End Class

''' <summary>
''' Class containing the IOleMessageFilter
''' thread error-handling functions.
''' </summary>
Public Class MessageFilter
    Implements IOleMessageFilter
    ''' <summary>
    ''' Registers the message filter.
    ''' </summary>
    Public Shared Sub Register()
        ' Perform any initial setup - 
        Dim newFilter As IOleMessageFilter = New MessageFilter()
        Dim oldFilter As IOleMessageFilter = Nothing
        ' The filter applies only to the calling thread, which must be in a single-threaded
        ' apartment. The previous filter is returned in oldFilter.
        CoRegisterMessageFilter(newFilter, oldFilter)
    End Sub

    ''' <summary>
    ''' Revokes the filter.
    ''' </summary>
    Public Shared Sub Revoke()
        Dim oldFilter As IOleMessageFilter = Nothing
        ' Registering Nothing removes the current filter from this thread.
        CoRegisterMessageFilter(Nothing, oldFilter)
    End Sub

    '
    ' IOleMessageFilter functions.
    ' Handle incoming thread requests.
    Private Function HandleInComingCall(ByVal dwCallType As Int32, ByVal hTaskCaller As System.IntPtr, ByVal dwTickCount As Int32, ByVal lpInterfaceInfo As System.IntPtr) As Int32 Implements IOleMessageFilter.HandleInComingCall
        ' Return the flag SERVERCALL_ISHANDLED.
        Return 0
    End Function

    ' Thread call was rejected, so try again.
    Private Function RetryRejectedCall(ByVal hTaskCallee As System.IntPtr, ByVal dwTickCount As Int32, ByVal dwRejectType As Int32) As Int32 Implements IOleMessageFilter.RetryRejectedCall
        ' Any other reject type, such as SERVERCALL_REJECTED, cancels the call.
        If dwRejectType = 2 Then
            ' flag = SERVERCALL_RETRYLATER.
            ' Retry the thread call immediately if return >=0 & 
            ' <100.
            Return 99
        End If
        ' Too busy; cancel call.
        Return -1
    End Function

    Private Function MessagePending(ByVal hTaskCallee As System.IntPtr, ByVal dwTickCount As Int32, ByVal dwPendingType As Int32) As Int32 Implements IOleMessageFilter.MessagePending
        'Return the flag PENDINGMSG_WAITDEFPROCESS.
        Return 2
    End Function

    <DllImport("Ole32.dll")> _
    Private Shared Function CoRegisterMessageFilter(ByVal newFilter As IOleMessageFilter, <Out()> ByRef oldFilter As IOleMessageFilter) As Integer
    End Function
End Class
