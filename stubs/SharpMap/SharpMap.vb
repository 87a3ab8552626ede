' Stand-in for the SharpMap library, which no registry here serves. It holds only the members
' that SharpMapDemo calls, written from its callers; NetTopologySuite reads the shapefiles.

Public Class Map
    'The layers, drawn in this order
    Public ReadOnly Property Layers As New List(Of Layers.VectorLayer)
End Class

Namespace Layers
    Public Class VectorLayer
        Public Property LayerName As String
        Public Property DataSource As Data.Providers.ShapeFile
        'Each layer has a style of its own
        Public Property Style As New Styles.VectorStyle

        Public Sub New(ByVal layername As String, ByVal dataSource As Data.Providers.ShapeFile)
            Me.LayerName = layername
            Me.DataSource = dataSource
        End Sub
    End Class
End Namespace

Namespace Styles
    'New pens for each style: the colour of a system pen can't be set
    Public Class VectorStyle
        Public Property Line As New Pen(Color.Black)
        Public Property Outline As New Pen(Color.Black)
        Public Property EnableOutline As Boolean
        Public Property Fill As Brush = New SolidBrush(Color.Silver)
    End Class
End Namespace

Namespace Data.Providers
    Public Class ShapeFile
        'The shapes of the file, read when the data source is made
        Public ReadOnly Property Geometries As Geometry()

        Public Sub New(ByVal filename As String)
            Geometries = NetTopologySuite.IO.Esri.Shapefile.ReadAllGeometries(filename)
        End Sub
    End Class
End Namespace

Namespace Forms
    Public Class MapBox
        Inherits Control

        Public Property Map As New Map

        'Draws the polygons and lines of every layer, fitted to the extent of all layers, north up
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim extent As New Envelope
            For Each layer In Map.Layers
                For Each geometry In layer.DataSource.Geometries
                    extent.ExpandToInclude(geometry.EnvelopeInternal)
                Next
            Next
            If extent.IsNull Then Return
            Dim scale As Double = Math.Min((Width - 1) / extent.Width, (Height - 1) / extent.Height)
            Dim toScreen = Function(part As Geometry) part.Coordinates.Select(Function(c) New PointF(CSng((c.X - extent.MinX) * scale), CSng((extent.MaxY - c.Y) * scale))).ToArray()
            For Each layer In Map.Layers
                For Each geometry In layer.DataSource.Geometries
                    For i = 0 To geometry.NumGeometries - 1
                        Dim part = geometry.GetGeometryN(i)
                        If TypeOf part Is Polygon Then
                            Dim path As New Drawing2D.GraphicsPath
                            path.AddPolygon(toScreen(CType(part, Polygon).Shell))
                            For Each hole In CType(part, Polygon).Holes
                                path.AddPolygon(toScreen(hole))
                            Next
                            e.Graphics.FillPath(layer.Style.Fill, path)
                            If layer.Style.EnableOutline Then e.Graphics.DrawPath(layer.Style.Outline, path)
                        ElseIf TypeOf part Is LineString Then
                            e.Graphics.DrawLines(layer.Style.Line, toScreen(part))
                        End If
                    Next
                Next
            Next
        End Sub
    End Class
End Namespace
