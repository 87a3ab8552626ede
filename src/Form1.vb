Imports SharpMap.Layers
Imports SharpMap.Data.Providers

Public Class Form1

    'Asks for a shapefile and adds it as a layer; a cancelled dialog adds nothing
    Private Sub bttnAddLayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnAddLayer.Click
        Using OpenFileDialog As New OpenFileDialog
            OpenFileDialog.Filter = "Shapefiles (*.shp)|*.shp"
            If OpenFileDialog.ShowDialog = DialogResult.OK Then
                AddLayer(OpenFileDialog.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Item i of lstLayers names Map.Layers(i), so that the Style dialog finds the selected layer
    ''' at lstLayers.SelectedIndex.
    ''' </summary>
    Public Sub AddLayer(ByVal fileName As String)
        Dim Layer As New VectorLayer(IO.Path.GetFileNameWithoutExtension(fileName), New ShapeFile(fileName))
        mapBox1.Map.Layers.Add(Layer)
        lstLayers.Items.Add(Layer.LayerName)
        mapBox1.Refresh()
    End Sub

    'Shows the Style dialog for the selected layer
    Private Sub bttnStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnStyle.Click
        frmStyle.ShowDialog()
    End Sub
End Class
