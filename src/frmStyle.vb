' A style dialog that changes how the vector layer picked in Form1's layer list is drawn. Each
' button reads a color from the dialog, the trackbar value or the chosen dash style and writes it
' straight into that layer's Style. The line, outline and fill setters each look the layer up
' again from lstLayers.SelectedIndex. The OK buttons close the dialog and refresh the map so the
' new style is drawn.
Imports System.Drawing.Drawing2D
Imports SharpMap.Styles
Imports SharpMap.Layers

Public Class frmStyle


    ''' <summary>
    ''' When the dialog is cancelled the function ends without a Return, so it yields the default
    ''' Color (Color.Empty). Callers test for this with "&lt;&gt; Nothing".
    ''' </summary>
    Public Function ColorChooser() As Color
        Using ColorDialog As New ColorDialog
            If ColorDialog.ShowDialog = DialogResult.OK Then
                Return ColorDialog.Color
            End If
        End Using
    End Function

    'generalize line color function for voids
    Public Sub setLineColor(ByVal index As Integer, ByVal color As Color)
        ' The assignment to VectorLayer requires the selected layer to be a vector layer.
        Dim Layer As VectorLayer = Form1.mapBox1.Map.Layers(Form1.lstLayers.SelectedIndex)
        Layer.Style.Line.Color = color
    End Sub

    Public Sub setLineThickness(ByVal index As Integer, ByVal width As Integer)
        Dim Layer As VectorLayer = Form1.mapBox1.Map.Layers(Form1.lstLayers.SelectedIndex)
        Layer.Style.Line.Width = width
    End Sub

    Public Sub setLineType(ByVal index As Integer, ByVal dashStyle As DashStyle)
        Dim Layer As VectorLayer = Form1.mapBox1.Map.Layers(Form1.lstLayers.SelectedIndex)
        Layer.Style.Line.DashStyle = dashStyle
    End Sub

    'Fills the line type list with the dash styles, once: Load comes again each time the dialog is shown
    Private Sub frmStyle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ComboBox1.Items.Count > 0 Then Exit Sub
        For Each dashStyle As DashStyle In [Enum].GetValues(GetType(DashStyle))
            ComboBox1.Items.Add(dashStyle)
        Next
    End Sub

    'Gets called when button is clicked ; it controls the colors in the boxes
    ' and sends the color to the setLineColor function 
    Private Sub bttnLineColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnLineColor.Click
        Dim temp As Color = ColorChooser()
        ' Nothing converts to the default Color here, so a cancelled color pick skips both the
        ' preview and the layer change.
        If temp <> Nothing Then
            PictureBox1.BackColor = temp
            ' Count - 1 - SelectedIndex mirrors the list position. For example, with 3 layers and
            ' the first row selected it gives 2.
            setLineColor(Form1.mapBox1.Map.Layers.Count - 1 - Form1.lstLayers.SelectedIndex, temp)

        End If
    End Sub

    'Sends the slider's value to the setLineThickness function
    Private Sub bttnLineThickness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnLineThickness.Click
        ' The trackbar position is used directly as the line width.
        setLineThickness(Form1.lstLayers.SelectedIndex, TrackBar1.Value)
    End Sub

    'Sends the chosen dash style to the setLineType function
    Private Sub bttnLineType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnLineType.Click
        ' SelectedItem is an Object converted to DashStyle. With no item chosen, Nothing converts
        ' to the enum's zero value, Solid.
        setLineType(Form1.lstLayers.SelectedIndex, ComboBox1.SelectedItem)
    End Sub

    Private Sub bttnLineStyleOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnLineStyleOk.Click
        ' The layer style was already changed by the other buttons, so this only redraws the map
        ' with it.
        Me.Close()
        Form1.mapBox1.Refresh()
    End Sub

    Private Sub bttnLineStyleCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnLineStyleCancel.Click
        ' Style changes were written to the layer as each button was pressed. Cancel closes
        ' without redrawing but does not undo them.
        Me.Close()
    End Sub

    Private Sub bttnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnCancel.Click
        Me.Close()

    End Sub

    'Closes the window
    Private Sub bttnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnOk.Click
        Me.Close()
        Form1.mapBox1.Refresh()
    End Sub


    Public Sub setBorderColor(ByVal index As Integer, ByVal color As Color)
        Dim Layer As VectorLayer = Form1.mapBox1.Map.Layers(Form1.lstLayers.SelectedIndex)
        Layer.Style.Outline.Color = color
        'quick way to enabled outline
        Layer.Style.EnableOutline = True

    End Sub

    Public Sub setFillColor(ByVal index As Integer, ByVal color As Color)
        Dim Layer As VectorLayer = Form1.mapBox1.Map.Layers(Form1.lstLayers.SelectedIndex)
        ' Each call replaces the layer's fill with a new solid brush of the chosen color.
        Layer.Style.Fill = New SolidBrush(color)
    End Sub

    'Border color button 
    Private Sub bttnBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnBorderColor.Click
        Dim temp As Color = ColorChooser()
        If temp <> Nothing Then
            pbBorderColor.BackColor = temp
            setBorderColor(Form1.mapBox1.Map.Layers.Count - 1 - Form1.lstLayers.SelectedIndex, temp)

        End If
    End Sub
    'Fill color button
    Private Sub bttnFillColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnFillColor.Click
        Dim temp As Color = ColorChooser()
        If temp <> Nothing Then
            pbFillColor.BackColor = temp
            setFillColor(Form1.mapBox1.Map.Layers.Count - 1 - Form1.lstLayers.SelectedIndex, temp)

        End If
    End Sub
End Class
