Imports System.Drawing.Drawing2D

'Each test runs the program's own Form1 and frmStyle default instances, as the program joins them
Public Class JobTests

    ''' <summary>
    ''' Each read goes through the My.Forms default instance, so once StartWith sets it to Nothing,
    ''' the next read here builds a new Form1.
    ''' </summary>
    Private ReadOnly Property Form1 As SharpMapDemo.Form1
        Get
            Return SharpMapDemo.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property frmStyle As SharpMapDemo.frmStyle
        Get
            Return SharpMapDemo.My.MyProject.Forms.frmStyle
        End Get
    End Property

    'A new main window with the polygon layer (0) and the line layer (1), one of them selected
    Private Sub StartWith(ByVal selectedIndex As Integer)
        ' Clearing both default instances gives each test fresh forms, so layers, list items and
        ' styles from an earlier test don't carry over.
        SharpMapDemo.My.MyProject.Forms.Form1 = Nothing
        SharpMapDemo.My.MyProject.Forms.frmStyle = Nothing
        ' Files come from the test output directory. Adding them in this order makes polygons
        ' index 0 and lines index 1, both in lstLayers and in Map.Layers.
        Form1.AddLayer(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "polygons.shp"))
        Form1.AddLayer(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lines.shp"))
        ' An index of -1 leaves no item selected. The last test relies on this.
        Form1.lstLayers.SelectedIndex = selectedIndex
    End Sub

    Private Function Layer(ByVal index As Integer) As SharpMap.Layers.VectorLayer
        Return Form1.mapBox1.Map.Layers(index)
    End Function

    <Fact>
    Public Sub AddLayerListsItAndPutsItsGeometriesInTheMap()
        StartWith(-1)
        Assert.Equal({"polygons", "lines"}, Form1.lstLayers.Items.Cast(Of String)())
        Assert.Equal("lines", Layer(1).LayerName)
        Assert.Equal(3, Layer(1).DataSource.Geometries.Length)
        Assert.Equal("MultiPolygon", Layer(0).DataSource.Geometries(0).GeometryType)
    End Sub

    'Clicks Style and closes the dialog as soon as it shows; tells whether it was shown as a dialog
    Private Function ClickStyle() As Boolean
        ' PerformClick only clicks a button that can be selected, so the window must be shown
        ' first.
        Form1.Show()
        Dim modal As Boolean
        ' ShowDialog blocks PerformClick in a modal message loop. Application.Idle fires inside
        ' that loop once the dialog is up, so this handler records Modal and closes the dialog,
        ' which lets the click return.
        Dim closeDialog As EventHandler = Sub()
                                              modal = frmStyle.Modal
                                              frmStyle.Close()
                                          End Sub
        AddHandler Application.Idle, closeDialog
        Form1.bttnStyle.PerformClick()
        ' Removing the handler keeps later idle events from closing frmStyle in the tests that
        ' follow.
        RemoveHandler Application.Idle, closeDialog
        Return modal
    End Function

    <Fact>
    Public Sub StyleShowsTheStyleDialogAsADialog()
        StartWith(0)
        Assert.True(ClickStyle())
    End Sub

    <Fact>
    Public Sub LineColorLandsOnTheSelectedLayerOnly()
        StartWith(1)
        frmStyle.setLineColor(1, Color.Red)
        Assert.Equal(Color.Red, Layer(1).Style.Line.Color)
        ' Layer 0 keeps its own default black pen, since each VectorStyle makes new pens.
        Assert.NotEqual(Color.Red, Layer(0).Style.Line.Color)
    End Sub

    <Fact>
    Public Sub BorderColorLandsOnTheSelectedLayerOnlyAndTurnsTheOutlineOn()
        StartWith(0)
        frmStyle.setBorderColor(0, Color.Blue)
        Assert.Equal(Color.Blue, Layer(0).Style.Outline.Color)
        Assert.True(Layer(0).Style.EnableOutline)
        Assert.NotEqual(Color.Blue, Layer(1).Style.Outline.Color)
        ' EnableOutline starts False, so only the setter can have turned layer 0's outline on.
        Assert.False(Layer(1).Style.EnableOutline)
    End Sub

    <Fact>
    Public Sub FillColorPutsASolidBrushOfItOnTheSelectedLayerOnly()
        StartWith(0)
        frmStyle.setFillColor(0, Color.Green)
        Assert.Equal(Color.Green, CType(Layer(0).Style.Fill, SolidBrush).Color)
        ' The cast works on layer 1 because every style starts with a silver SolidBrush.
        Assert.NotEqual(Color.Green, CType(Layer(1).Style.Fill, SolidBrush).Color)
    End Sub

    <Fact>
    Public Sub LineThicknessSetsTheSliderValueOnTheSelectedLayerOnly()
        StartWith(1)
        frmStyle.Show()
        frmStyle.TabControl1.SelectedTab = frmStyle.TabLineStyle
        frmStyle.TrackBar1.Value = 4
        frmStyle.bttnLineThickness.PerformClick()
        Assert.Equal(4, Layer(1).Style.Line.Width)
        Assert.NotEqual(4, Layer(0).Style.Line.Width)
    End Sub

    <Fact>
    Public Sub LineTypeOffersTheDashStylesOnceAndSetsTheChosenOne()
        StartWith(1)
        ' A dialog closed after ShowDialog is hidden, not disposed, so the following Show reuses
        ' it. The exact item comparison then fails if showing it twice added the dash styles
        ' twice.
        ClickStyle()
        frmStyle.Show()
        frmStyle.TabControl1.SelectedTab = frmStyle.TabLineStyle
        Assert.Equal([Enum].GetValues(GetType(DashStyle)).Cast(Of Object)(), frmStyle.ComboBox1.Items.Cast(Of Object)())
        frmStyle.ComboBox1.SelectedItem = DashStyle.Dot
        frmStyle.bttnLineType.PerformClick()
        Assert.Equal(DashStyle.Dot, Layer(1).Style.Line.DashStyle)
        ' Solid is a new pen's default, so layer 0 must be untouched.
        Assert.Equal(DashStyle.Solid, Layer(0).Style.Line.DashStyle)
    End Sub

    'OK closes the dialog and redraws the map; Cancel closes it without a redraw
    <Theory>
    <InlineData("bttnLineStyleOk", 1)>
    <InlineData("bttnOk", 1)>
    <InlineData("bttnLineStyleCancel", 0)>
    <InlineData("bttnCancel", 0)>
    Public Sub OkAndCancelCloseTheDialog(ByVal buttonName As String, ByVal redraws As Integer)
        StartWith(0)
        Form1.Show()
        Dim painted As Integer
        ' The count is read right after the click, so only a synchronous repaint of the shown map
        ' is counted.
        AddHandler Form1.mapBox1.Paint, Sub() painted += 1
        frmStyle.Show()
        ' Find searches nested controls because the buttons sit on tab pages. Selecting the
        ' button's page makes it visible so PerformClick acts.
        Dim button As Button = frmStyle.Controls.Find(buttonName, True)(0)
        frmStyle.TabControl1.SelectedTab = button.Parent
        button.PerformClick()
        Assert.False(frmStyle.Visible)
        Assert.Equal(redraws, painted)
    End Sub

    <Fact>
    Public Sub WithNoLayerSelectedASetterThrows()
        StartWith(-1)
        ' With nothing selected, the expected exception is the one List(Of T) raises for an index
        ' such as -1.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() frmStyle.setFillColor(0, Color.Red))
    End Sub
End Class
