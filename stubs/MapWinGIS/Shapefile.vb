' Stand-in for the map control library (MapWinGIS): the Shapefile object. The shapes and their
' attribute table are held in memory; the files are read and written through
' NetTopologySuite.IO.Esri.Shapefile.
Imports NTS = NetTopologySuite.Geometries
Imports Esri = NetTopologySuite.IO.Esri
Imports NetTopologySuite.IO.Esri.Dbf
Imports NetTopologySuite.IO.Esri.Dbf.Fields
Imports NetTopologySuite.IO.Esri.Shapefiles.Readers
Imports NetTopologySuite.IO.Esri.Shapefiles.Writers

Namespace MapWinGIS

    Public Class Shapefile
        Private mPath As String
        Private mType As ShpfileType = ShpfileType.SHP_NULLSHAPE
        Private mFields As New List(Of Field)
        Private mShapes As New List(Of Shape)
        Private mRows As New List(Of List(Of Object))
        Private mEditingShapes As Boolean
        Private mEditingTable As Boolean

        ''' <summary>
        ''' The callback argument is ignored here and in the other methods that take one; MapWinGIS
        ''' uses it to report progress and errors.
        ''' </summary>
        Public Function Open(ByVal ShapefileName As String, Optional ByVal cBack As Object = Nothing) As Boolean
            mPath = ShapefileName
            mFields.Clear() : mShapes.Clear() : mRows.Clear()
            mEditingShapes = False : mEditingTable = False
            Try
                Using reader = Esri.Shapefile.OpenRead(ShapefileName, New ShapefileReaderOptions)
                    mType = CType(CInt(reader.ShapeType), ShpfileType)
                    For Each f As DbfField In reader.Fields
                        Dim fld As New Field With {.Name = f.Name, .Width = f.Length, .Precision = f.NumericScale}
                        If f.FieldType = DbfType.Numeric AndAlso f.NumericScale = 0 Then
                            fld.Type = FieldType.INTEGER_FIELD
                        ElseIf f.FieldType = DbfType.Numeric OrElse f.FieldType = DbfType.Float Then
                            fld.Type = FieldType.DOUBLE_FIELD
                        Else
                            fld.Type = FieldType.STRING_FIELD
                        End If
                        mFields.Add(fld)
                    Next
                    While reader.Read()
                        mShapes.Add(New Shape(mType, reader.Geometry))
                        mRows.Add(reader.Fields.GetValues().ToList())
                    End While
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ' Open read the whole file, so closing only lets go of what it read.
        Public Function Close() As Boolean
            mFields.Clear() : mShapes.Clear() : mRows.Clear()
            Return True
        End Function

        ' The new shapefile lives in memory until its edits are saved.
        Public Function CreateNew(ByVal ShapefileName As String, ByVal ShapefileType As ShpfileType) As Boolean
            mPath = ShapefileName
            mType = ShapefileType
            mFields.Clear() : mShapes.Clear() : mRows.Clear()
            mEditingShapes = True : mEditingTable = True
            Return True
        End Function

        Public ReadOnly Property ShapefileType As ShpfileType
            Get
                Return mType
            End Get
        End Property

        Public ReadOnly Property NumShapes As Integer
            Get
                Return mShapes.Count
            End Get
        End Property

        Public ReadOnly Property Shape(ByVal ShapeIndex As Integer) As Shape
            Get
                Return mShapes(ShapeIndex)
            End Get
        End Property

        Public ReadOnly Property CellValue(ByVal FieldIndex As Integer, ByVal ShapeIndex As Integer) As Object
            Get
                Return mRows(ShapeIndex)(FieldIndex)
            End Get
        End Property

        Public ReadOnly Property Extents As Extents
            Get
                Dim env As New NTS.Envelope
                For Each shp In mShapes
                    env.ExpandToInclude(shp.Geometry.EnvelopeInternal)
                Next
                Return MapWinGIS.Extents.FromEnvelope(env)
            End Get
        End Property

        Public Function StartEditingShapes(Optional ByVal StartEditTable As Boolean = True, Optional ByVal cBack As Object = Nothing) As Boolean
            mEditingShapes = True
            If StartEditTable Then mEditingTable = True
            Return True
        End Function

        Public Function StopEditingShapes(Optional ByVal ApplyChanges As Boolean = True, Optional ByVal StopEditTable As Boolean = True, Optional ByVal cBack As Object = Nothing) As Boolean
            If mEditingShapes AndAlso ApplyChanges Then Save()
            mEditingShapes = False
            If StopEditTable Then mEditingTable = False
            Return True
        End Function

        Public Function StartEditingTable(Optional ByVal cBack As Object = Nothing) As Boolean
            mEditingTable = True
            Return True
        End Function

        Public Function StopEditingTable(Optional ByVal ApplyChanges As Boolean = True, Optional ByVal cBack As Object = Nothing) As Boolean
            If mEditingTable AndAlso ApplyChanges Then Save()
            mEditingTable = False
            Return True
        End Function

        Public Function EditInsertShape(ByVal Shape As Shape, ByRef ShapeIndex As Integer) As Boolean
            If Not mEditingShapes Then Return False
            ShapeIndex = Math.Max(0, Math.Min(ShapeIndex, mShapes.Count))
            mShapes.Insert(ShapeIndex, Shape)
            mRows.Insert(ShapeIndex, Enumerable.Repeat(Of Object)(Nothing, mFields.Count).ToList())
            Return True
        End Function

        Public Function EditDeleteShape(ByVal ShapeIndex As Integer) As Boolean
            If Not mEditingShapes OrElse ShapeIndex < 0 OrElse ShapeIndex >= mShapes.Count Then Return False
            mShapes.RemoveAt(ShapeIndex)
            mRows.RemoveAt(ShapeIndex)
            Return True
        End Function

        Public Function EditInsertField(ByVal NewField As Field, ByRef FieldIndex As Integer, Optional ByVal cBack As Object = Nothing) As Boolean
            If Not mEditingTable Then Return False
            FieldIndex = Math.Max(0, Math.Min(FieldIndex, mFields.Count))
            mFields.Insert(FieldIndex, NewField)
            For Each row In mRows
                row.Insert(FieldIndex, Nothing)
            Next
            Return True
        End Function

        Public Function EditCellValue(ByVal FieldIndex As Integer, ByVal ShapeIndex As Integer, ByVal NewVal As Object) As Boolean
            If Not mEditingTable OrElse ShapeIndex < 0 OrElse ShapeIndex >= mRows.Count _
                OrElse FieldIndex < 0 OrElse FieldIndex >= mFields.Count Then Return False
            mRows(ShapeIndex)(FieldIndex) = NewVal
            Return True
        End Function

        ' Shapes whose geometry meets the box, widened by the tolerance, in shape order.
        Public Function SelectShapes(ByVal BoundBox As Extents, ByVal Tolerance As Double, ByVal SelectMode As SelectMode, ByRef Result As Object) As Boolean
            Dim env = BoundBox.ToEnvelope()
            env.ExpandBy(Tolerance)
            Dim box = New NTS.GeometryFactory().ToGeometry(env)
            Dim found As New List(Of Integer)
            For i = 0 To mShapes.Count - 1
                If mShapes(i).Geometry.Intersects(box) Then found.Add(i)
            Next
            Result = found.ToArray()
            Return found.Count > 0
        End Function

        ' Writes the .shp, .shx and .dbf files at the shapefile's path.
        Private Sub Save()
            Dim options As New ShapefileWriterOptions(CType(CInt(mType), Esri.ShapeType))
            For Each fld In mFields
                Select Case fld.Type
                    Case FieldType.STRING_FIELD
                        options.AddCharacterField(fld.Name, Math.Max(1, fld.Width))
                    Case FieldType.INTEGER_FIELD
                        options.AddNumericInt32Field(fld.Name)
                    Case Else
                        options.Fields.Add(New DbfNumericDoubleField(fld.Name, Math.Max(fld.Width, 19), fld.Precision))
                End Select
            Next
            Using writer = Esri.Shapefile.OpenWrite(mPath, options)
                For i = 0 To mShapes.Count - 1
                    writer.Geometry = mShapes(i).Geometry
                    For j = 0 To mFields.Count - 1
                        Dim v = mRows(i)(j)
                        If v Is Nothing OrElse IsDBNull(v) Then
                            writer.Fields(j).Value = Nothing
                        ElseIf mFields(j).Type = FieldType.STRING_FIELD Then
                            writer.Fields(j).Value = CStr(v)
                        ElseIf mFields(j).Type = FieldType.INTEGER_FIELD Then
                            writer.Fields(j).Value = CInt(v)
                        Else
                            writer.Fields(j).Value = CDbl(v)
                        End If
                    Next
                    writer.Write()
                Next
            End Using
        End Sub

    End Class

End Namespace
