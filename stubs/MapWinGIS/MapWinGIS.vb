' Stand-in for the map control library (MapWinGIS): its enumerations and the Point, Extents,
' Field and Shape objects, holding only the members the program calls. A shape keeps its
' geometry as a NetTopologySuite geometry.
Imports NTS = NetTopologySuite.Geometries

Namespace MapWinGIS

    Public Enum tkCursorMode
        cmZoomIn
        cmZoomOut
        cmPan
        cmSelection
        cmNone
    End Enum

    Public Enum SelectMode
        INTERSECTION
    End Enum

    ' The values are the shape type codes of the shapefile format.
    Public Enum ShpfileType
        SHP_NULLSHAPE = 0
        SHP_POINT = 1
        SHP_POLYLINE = 3
        SHP_POLYGON = 5
        SHP_MULTIPOINT = 8
        SHP_POINTZ = 11
        SHP_POLYLINEZ = 13
        SHP_POLYGONZ = 15
        SHP_MULTIPOINTZ = 18
        SHP_POINTM = 21
        SHP_POLYLINEM = 23
        SHP_POLYGONM = 25
        SHP_MULTIPOINTM = 28
    End Enum

    Public Enum FieldType
        STRING_FIELD
        INTEGER_FIELD
        DOUBLE_FIELD
    End Enum

    Public Enum tkLineStipple
        lsNone
        lsDoubleSolid
    End Enum

    Public Enum tkPointType
        ptSquare
    End Enum

    Public Enum tkHJustification
        hjCenter
    End Enum

    Public Class Point
        Public Property x As Double
        Public Property y As Double
    End Class

    Public Class Extents
        Private mXMin, mYMin, mXMax, mYMax As Double

        ' The corners may come in either order: the box is kept with its minimum below its maximum.
        Public Sub SetBounds(ByVal xMin As Double, ByVal yMin As Double, ByVal zMin As Double, ByVal xMax As Double, ByVal yMax As Double, ByVal zMax As Double)
            mXMin = Math.Min(xMin, xMax) : mXMax = Math.Max(xMin, xMax)
            mYMin = Math.Min(yMin, yMax) : mYMax = Math.Max(yMin, yMax)
        End Sub

        Public ReadOnly Property xMin As Double
            Get
                Return mXMin
            End Get
        End Property

        Public ReadOnly Property yMin As Double
            Get
                Return mYMin
            End Get
        End Property

        Public ReadOnly Property xMax As Double
            Get
                Return mXMax
            End Get
        End Property

        Public ReadOnly Property yMax As Double
            Get
                Return mYMax
            End Get
        End Property

        Friend Shared Function FromEnvelope(ByVal env As NTS.Envelope) As Extents
            Dim ext As New Extents
            If Not env.IsNull Then ext.SetBounds(env.MinX, env.MinY, 0, env.MaxX, env.MaxY, 0)
            Return ext
        End Function

        Friend Function ToEnvelope() As NTS.Envelope
            Return New NTS.Envelope(mXMin, mXMax, mYMin, mYMax)
        End Function
    End Class

    Public Class Field
        Public Property Name As String
        Public Property Type As FieldType
        Public Property Width As Integer
        ''' <summary>
        ''' Precision is Friend here, so code outside this stub cannot set it, unlike MapWinGIS,
        ''' whose Field exposes Precision publicly. Fields the program adds therefore keep precision
        ''' zero, and Save writes its double fields with zero decimals.
        ''' </summary>
        Friend Property Precision As Integer
    End Class

    Public Class Shape
        Private mType As ShpfileType = ShpfileType.SHP_NULLSHAPE
        Private mPoints As New List(Of Point)
        Private mGeometry As NTS.Geometry

        Public Sub New()
        End Sub

        Friend Sub New(ByVal shpType As ShpfileType, ByVal geom As NTS.Geometry)
            mType = shpType
            mGeometry = geom
        End Sub

        Public Function Create(ByVal ShpType As ShpfileType) As Boolean
            mType = ShpType
            mPoints.Clear()
            mGeometry = Nothing
            Return True
        End Function

        Public Function InsertPoint(ByVal NewPoint As Point, ByRef PointIndex As Integer) As Boolean
            If PointIndex < 0 OrElse PointIndex > mPoints.Count Then Return False
            mPoints.Insert(PointIndex, New Point With {.x = NewPoint.x, .y = NewPoint.y})
            mGeometry = Nothing
            Return True
        End Function

        Public ReadOnly Property Extents As Extents
            Get
                Return MapWinGIS.Extents.FromEnvelope(Geometry.EnvelopeInternal)
            End Get
        End Property

        ' A shape built point by point is a point (its first point) for the point types, else a
        ' multipoint: the program builds only point shapes.
        Friend ReadOnly Property Geometry As NTS.Geometry
            Get
                If mGeometry Is Nothing Then
                    Dim coords = mPoints.Select(Function(p) New NTS.Coordinate(p.x, p.y)).ToArray()
                    Dim factory As New NTS.GeometryFactory
                    Select Case mType
                        Case ShpfileType.SHP_POINT, ShpfileType.SHP_POINTM, ShpfileType.SHP_POINTZ
                            mGeometry = If(coords.Length = 0, factory.CreatePoint(), factory.CreatePoint(coords(0)))
                        Case Else
                            mGeometry = factory.CreateMultiPointFromCoords(coords)
                    End Select
                End If
                Return mGeometry
            End Get
        End Property
    End Class

End Namespace
