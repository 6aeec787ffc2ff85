Public Module DXFImportDemoVb
    Public FCADImage As New DXFImport.CADImage

    Sub Main(ByVal args() As String)
        Application.Run(LoadLayers(args(0)))
        For Each layer As DXFImport.DXFLayer In FCADImage.converter.layers.Entities
            Console.WriteLine(layer.name & ": " & layer.visible)
        Next
    End Sub

    ' Loads the drawing and returns the Layers dialog listing its layers in Entities order.
    Function LoadLayers(ByVal fileName As String) As Form2
        FCADImage.LoadFromFile(fileName)
        Dim dialog As New Form2
        Dim list As CheckedListBox = dialog.chLay
        dialog.chLay = Nothing ' no ItemCheck while filling
        For Each layer As DXFImport.DXFLayer In FCADImage.converter.layers.Entities
            list.Items.Add(layer.name, layer.visible)
        Next
        dialog.chLay = list
        Return dialog
    End Function
End Module
