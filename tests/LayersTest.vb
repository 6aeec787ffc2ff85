''' <summary>
''' Loads layers.dxf into the shared FCADImage and expects the dialog to list layers in Entities
''' order, checked where visible, so Doors starts unchecked. Checking Doors must make it visible and
''' dispose the dialog. Reloading replaces the layers rather than appending them, so three items
''' remain, and unchecking Walls must hide it.
''' </summary>
Public Class LayersTest
    Private Function Layer(ByVal index As Integer) As DXFImport.DXFLayer
        Return DXFImportDemoVb.FCADImage.converter.layers.Entities(index)
    End Function

    <Fact>
    Public Sub ListsLayersAndSwitchesThem()
        Dim dialog As Form2 = DXFImportDemoVb.LoadLayers("layers.dxf")
        Assert.Equal({"Walls", "Doors", "Text"}, dialog.chLay.Items.Cast(Of String)())
        Assert.Equal({0, 2}, dialog.chLay.CheckedIndices.Cast(Of Integer)())
        Assert.False(dialog.IsDisposed)
        dialog.chLay.SetItemChecked(1, True)
        Assert.True(Layer(1).visible)
        Assert.True(dialog.IsDisposed)

        dialog = DXFImportDemoVb.LoadLayers("layers.dxf")
        Assert.Equal(3, dialog.chLay.Items.Count)
        dialog.chLay.SetItemChecked(0, False)
        Assert.False(Layer(0).visible)
    End Sub
End Class
