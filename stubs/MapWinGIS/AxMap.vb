' Stand-in for the map control library's ActiveX map (MapWinGIS through its AxMapWinGIS wrapper),
' as a plain WinForms control: it keeps the shapefile layers, their styles and labels and the
' view extents, draws fills, outlines, points and labels, zooms and pans with the cursor modes,
' converts pixels to map coordinates and raises MouseDownEvent when clicked.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports NTS = NetTopologySuite.Geometries
Imports MapWinGIS

Namespace AxMapWinGIS

    ''' <summary>
    ''' In this stub the event argument holds only the pixel position of the click, while the
    ''' MapWinGIS MouseDown event also passes the mouse button and the Shift state.
    ''' </summary>
    Public Class _DMapEvents_MouseDownEvent
        Public x As Integer
        Public y As Integer

        Public Sub New(ByVal x As Integer, ByVal y As Integer)
            Me.x = x
            Me.y = y
        End Sub
    End Class

    Public Delegate Sub _DMapEvents_MouseDownEventHandler(ByVal sender As Object, ByVal e As _DMapEvents_MouseDownEvent)

    Public Class AxMap
        Inherits Control
        Implements ISupportInitialize

        Private Class Layer
            Public Handle As Integer
            Public Source As Shapefile
            Public Visible As Boolean
            Public DrawFill As Boolean = True
            Public DrawLine As Boolean = True
            Public DrawPoint As Boolean = True
            Public FillColor As UInteger = &HC0C0C0UI
            Public FillTransparency As Single = 1
            Public LineColor As UInteger = 0
            Public LineWidth As Single = 1
            Public LineStipple As tkLineStipple = tkLineStipple.lsNone
            Public PointColor As UInteger = 0
            Public PointSize As Single = 4
            Public ShapeLineColor As New Dictionary(Of Integer, UInteger)
            Public ShapeLineWidth As New Dictionary(Of Integer, Single)
            Public Labels As New List(Of Label)
            Public LabelsVisible As Boolean = True
        End Class

        Private Class Label
            Public Text As String
            Public Color As UInteger
            Public X As Double
            Public Y As Double
        End Class

        Private mLayers As New List(Of Layer)
        Private mNextHandle As Integer
        Private mView As New NTS.Envelope(0, 1, 0, 1)
        Private mPanFrom As System.Drawing.Point?

        Public Event MouseDownEvent As _DMapEvents_MouseDownEventHandler

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        ' The saved state of the ActiveX control; nothing is read from it.
        Public Property OcxState As AxHost.State

        Public Property SendMouseDown As Boolean

        Public Property CursorMode As tkCursorMode = tkCursorMode.cmNone

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, unlike AxHost, where EndInit finishes
        ''' bringing up the hosted ActiveX control after the designer has set its properties.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

#Region "Layers"
        ' The first layer added sets the view to its extents. Later layers draw above earlier ones.
        Public Function AddLayer(ByVal Obj As Object, ByVal Visible As Boolean) As Integer
            Dim lyr As New Layer With {.Handle = mNextHandle, .Source = CType(Obj, Shapefile), .Visible = Visible}
            mNextHandle += 1
            mLayers.Add(lyr)
            If mLayers.Count = 1 Then ZoomTo(lyr.Source.Extents)
            Invalidate()
            Return lyr.Handle
        End Function

        Public Sub RemoveLayer(ByVal LayerHandle As Integer)
            mLayers.RemoveAll(Function(l) l.Handle = LayerHandle)
            Invalidate()
        End Sub

        Public Function get_LayerHandle(ByVal LayerPosition As Integer) As Integer
            If LayerPosition < 0 OrElse LayerPosition >= mLayers.Count Then Return -1
            Return mLayers(LayerPosition).Handle
        End Function

        Public Function get_GetObject(ByVal LayerHandle As Integer) As Object
            Dim lyr = mLayers.Find(Function(l) l.Handle = LayerHandle)
            Return If(lyr Is Nothing, Nothing, lyr.Source)
        End Function

        Public Sub UpdateImage(ByVal LayerHandle As Integer)
            Invalidate()
        End Sub

        ' A style set on a handle that names no layer is ignored.
        Private Sub Style(ByVal LayerHandle As Integer, ByVal apply As Action(Of Layer))
            Dim lyr = mLayers.Find(Function(l) l.Handle = LayerHandle)
            If lyr Is Nothing Then Exit Sub
            apply(lyr)
            Invalidate()
        End Sub

        Public Sub set_ShapeLayerDrawFill(ByVal LayerHandle As Integer, ByVal Value As Boolean)
            Style(LayerHandle, Sub(l) l.DrawFill = Value)
        End Sub

        Public Sub set_ShapeLayerDrawLine(ByVal LayerHandle As Integer, ByVal Value As Boolean)
            Style(LayerHandle, Sub(l) l.DrawLine = Value)
        End Sub

        Public Sub set_ShapeLayerDrawPoint(ByVal LayerHandle As Integer, ByVal Value As Boolean)
            Style(LayerHandle, Sub(l) l.DrawPoint = Value)
        End Sub

        Public Sub set_ShapeLayerFillColor(ByVal LayerHandle As Integer, ByVal Value As UInteger)
            Style(LayerHandle, Sub(l) l.FillColor = Value)
        End Sub

        ' 1 is an opaque fill, 0 an invisible one.
        Public Sub set_ShapeLayerFillTransparency(ByVal LayerHandle As Integer, ByVal Value As Single)
            Style(LayerHandle, Sub(l) l.FillTransparency = Value)
        End Sub

        Public Sub set_ShapeLayerLineColor(ByVal LayerHandle As Integer, ByVal Value As UInteger)
            Style(LayerHandle, Sub(l) l.LineColor = Value)
        End Sub

        Public Sub set_ShapeLayerLineWidth(ByVal LayerHandle As Integer, ByVal Value As Single)
            Style(LayerHandle, Sub(l) l.LineWidth = Value)
        End Sub

        Public Sub set_ShapeLayerLineStipple(ByVal LayerHandle As Integer, ByVal Value As tkLineStipple)
            Style(LayerHandle, Sub(l) l.LineStipple = Value)
        End Sub

        Public Sub set_ShapeLayerPointColor(ByVal LayerHandle As Integer, ByVal Value As UInteger)
            Style(LayerHandle, Sub(l) l.PointColor = Value)
        End Sub

        Public Sub set_ShapeLayerPointSize(ByVal LayerHandle As Integer, ByVal Value As Single)
            Style(LayerHandle, Sub(l) l.PointSize = Value)
        End Sub

        ' Points are drawn as squares, the one point type the program asks for.
        Public Sub set_ShapeLayerPointType(ByVal LayerHandle As Integer, ByVal Value As tkPointType)
        End Sub

        ' Outline colour and width of one shape, over the layer's own.
        Public Sub set_ShapeLineColor(ByVal LayerHandle As Integer, ByVal Shape As Integer, ByVal Value As UInteger)
            Style(LayerHandle, Sub(l) l.ShapeLineColor(Shape) = Value)
        End Sub

        Public Sub set_ShapeLineWidth(ByVal LayerHandle As Integer, ByVal Shape As Integer, ByVal Value As Single)
            Style(LayerHandle, Sub(l) l.ShapeLineWidth(Shape) = Value)
        End Sub

        ' Labels are drawn centred on their point, the one justification the program asks for.
        Public Sub AddLabel(ByVal LayerHandle As Integer, ByVal Text As String, ByVal Color As UInteger, ByVal x As Double, ByVal y As Double, ByVal hJustification As tkHJustification)
            ' This stub drops the hJustification argument, whereas MapWinGIS places the label left
            ' of, right of or centred on its point as the argument asks.
            Style(LayerHandle, Sub(l) l.Labels.Add(New Label With {.Text = Text, .Color = Color, .X = x, .Y = y}))
        End Sub

        Public Sub set_LayerLabelsVisible(ByVal LayerHandle As Integer, ByVal Value As Boolean)
            Style(LayerHandle, Sub(l) l.LabelsVisible = Value)
        End Sub
#End Region

#Region "View"
        Public Sub ZoomToLayer(ByVal LayerHandle As Integer)
            Dim lyr = mLayers.Find(Function(l) l.Handle = LayerHandle)
            If lyr IsNot Nothing Then ZoomTo(lyr.Source.Extents)
        End Sub

        Public Sub ZoomToShape(ByVal LayerHandle As Integer, ByVal Shape As Integer)
            Dim lyr = mLayers.Find(Function(l) l.Handle = LayerHandle)
            If lyr Is Nothing OrElse Shape < 0 OrElse Shape >= lyr.Source.NumShapes Then Exit Sub
            ZoomTo(lyr.Source.Shape(Shape).Extents)
        End Sub

        ' The view takes the box with a 5% margin; a single point gets a small box around it.
        Private Sub ZoomTo(ByVal ext As Extents)
            Dim env = ext.ToEnvelope()
            env.ExpandBy(Math.Max(env.Width * 0.05, 0.001), Math.Max(env.Height * 0.05, 0.001))
            mView = env
            Invalidate()
        End Sub

        ' Map units per pixel with the view box fitted into the control, proportions kept.
        Private Function UnitsPerPixel() As Double
            Return Math.Max(mView.Width / Math.Max(1, ClientSize.Width), mView.Height / Math.Max(1, ClientSize.Height))
        End Function

        Public Sub PixelToProj(ByVal pixelX As Double, ByVal pixelY As Double, ByRef projX As Double, ByRef projY As Double)
            Dim upp = UnitsPerPixel()
            projX = mView.Centre.X + (pixelX - ClientSize.Width / 2) * upp
            projY = mView.Centre.Y - (pixelY - ClientSize.Height / 2) * upp
        End Sub

        Private Function ToPixel(ByVal projX As Double, ByVal projY As Double) As PointF
            Dim upp = UnitsPerPixel()
            Return New PointF(CSng(ClientSize.Width / 2 + (projX - mView.Centre.X) / upp),
                              CSng(ClientSize.Height / 2 - (projY - mView.Centre.Y) / upp))
        End Function

        ' The click reaches the program first, through MouseDownEvent when SendMouseDown is on, with
        ' the view it was made on; then the cursor mode zooms (by two, centred on the click) or
        ' starts a pan.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim mode = CursorMode
            Dim projX, projY As Double
            PixelToProj(e.X, e.Y, projX, projY)
            If SendMouseDown Then
                RaiseEvent MouseDownEvent(Me, New _DMapEvents_MouseDownEvent(e.X, e.Y))
            End If
            If e.Button <> MouseButtons.Left Then Exit Sub
            Select Case mode
                Case tkCursorMode.cmZoomIn, tkCursorMode.cmZoomOut
                    Dim half = UnitsPerPixel() * If(mode = tkCursorMode.cmZoomIn, 0.25, 1.0)
                    mView = New NTS.Envelope(projX - half * ClientSize.Width, projX + half * ClientSize.Width,
                                             projY - half * ClientSize.Height, projY + half * ClientSize.Height)
                    Invalidate()
                Case tkCursorMode.cmPan
                    mPanFrom = e.Location
            End Select
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If mPanFrom.HasValue AndAlso e.Button = MouseButtons.Left Then
                Dim upp = UnitsPerPixel()
                mView.Translate(-(e.X - mPanFrom.Value.X) * upp, (e.Y - mPanFrom.Value.Y) * upp)
                mPanFrom = e.Location
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            mPanFrom = Nothing
        End Sub
#End Region

#Region "Drawing"
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each lyr In mLayers.Where(Function(l) l.Visible)
                For i = 0 To lyr.Source.NumShapes - 1
                    DrawGeometry(e.Graphics, lyr, i, lyr.Source.Shape(i).Geometry)
                Next
            Next
            For Each lyr In mLayers.Where(Function(l) l.Visible AndAlso l.LabelsVisible)
                For Each lbl In lyr.Labels
                    Dim p = ToPixel(lbl.X, lbl.Y)
                    Dim size = e.Graphics.MeasureString(lbl.Text, Font)
                    Using brush As New SolidBrush(ToColor(lbl.Color, 1))
                        e.Graphics.DrawString(lbl.Text, Font, brush, p.X - size.Width / 2, p.Y - size.Height / 2)
                    End Using
                Next
            Next
        End Sub

        Private Sub DrawGeometry(ByVal g As Graphics, ByVal lyr As Layer, ByVal index As Integer, ByVal geom As NTS.Geometry)
            If TypeOf geom Is NTS.GeometryCollection Then
                For k = 0 To geom.NumGeometries - 1
                    DrawGeometry(g, lyr, index, geom.GetGeometryN(k))
                Next
            ElseIf TypeOf geom Is NTS.Polygon Then
                Dim poly = CType(geom, NTS.Polygon)
                Using path As New GraphicsPath(FillMode.Alternate)
                    For Each ring In {poly.ExteriorRing}.Concat(poly.InteriorRings)
                        Dim pts = ToPixels(ring.Coordinates)
                        If pts.Length >= 3 Then path.AddPolygon(pts)
                    Next
                    If lyr.DrawFill Then
                        Using brush As New SolidBrush(ToColor(lyr.FillColor, lyr.FillTransparency))
                            g.FillPath(brush, path)
                        End Using
                    End If
                    If lyr.DrawLine Then
                        Using pen = LinePen(lyr, index)
                            g.DrawPath(pen, path)
                        End Using
                    End If
                End Using
            ElseIf TypeOf geom Is NTS.LineString Then
                Dim pts = ToPixels(geom.Coordinates)
                If Not lyr.DrawLine OrElse pts.Length < 2 Then Exit Sub
                Using pen = LinePen(lyr, index)
                    If lyr.LineStipple = tkLineStipple.lsDoubleSolid Then
                        ' Two parallel lines: a line three times as wide, its middle drawn over in the background colour.
                        Dim width = pen.Width
                        pen.Width = width * 3
                        g.DrawLines(pen, pts)
                        pen.Color = BackColor
                        pen.Width = width
                    End If
                    g.DrawLines(pen, pts)
                End Using
            ElseIf TypeOf geom Is NTS.Point AndAlso Not geom.IsEmpty AndAlso lyr.DrawPoint Then
                Dim p = ToPixel(geom.Coordinate.X, geom.Coordinate.Y)
                Using brush As New SolidBrush(ToColor(lyr.PointColor, 1))
                    g.FillRectangle(brush, p.X - lyr.PointSize / 2, p.Y - lyr.PointSize / 2, lyr.PointSize, lyr.PointSize)
                End Using
            End If
        End Sub

        Private Function LinePen(ByVal lyr As Layer, ByVal index As Integer) As Pen
            Dim color As UInteger
            Dim width As Single
            If Not lyr.ShapeLineColor.TryGetValue(index, color) Then color = lyr.LineColor
            If Not lyr.ShapeLineWidth.TryGetValue(index, width) Then width = lyr.LineWidth
            Return New Pen(ToColor(color, 1), width)
        End Function

        Private Function ToPixels(ByVal coords As NTS.Coordinate()) As PointF()
            Return coords.Select(Function(c) ToPixel(c.X, c.Y)).ToArray()
        End Function

        ' Colours come as the map control takes them: red in the low byte, then green, then blue.
        Private Shared Function ToColor(ByVal value As UInteger, ByVal opacity As Single) As Color
            Return Color.FromArgb(CInt(Math.Max(0, Math.Min(1, opacity)) * 255), CInt(value And &HFFUI),
                                  CInt((value >> 8) And &HFFUI), CInt((value >> 16) And &HFFUI))
        End Function
#End Region

    End Class

End Namespace
