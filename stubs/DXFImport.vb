' Stand-in for the DXFImport library: it reads a DXF file's layers and draws nothing.
Public Class CADImage
    Public converter As New DXFConverter

    Public Sub LoadFromFile(ByVal fileName As String)
        Dim lines() As String = System.IO.File.ReadAllLines(fileName)
        Dim layer As DXFLayer = Nothing
        converter.layers = New DXFGroup
        For i As Integer = 0 To lines.Length - 2 Step 2
            Dim code As String = lines(i).Trim(), value As String = lines(i + 1).Trim()
            If code = "0" Then
                layer = Nothing
                If value = "LAYER" Then
                    layer = New DXFLayer
                    converter.layers.Entities.Add(layer)
                End If
            ElseIf layer Is Nothing Then
            ElseIf code = "2" Then
                layer.name = value
            ElseIf code = "62" Then
                layer.visible = CInt(value) >= 0
            End If
        Next
    End Sub
End Class

Public Class DXFConverter
    Public layers As New DXFGroup
End Class

Public Class DXFGroup
    Public Entities As New ArrayList
End Class

Public Class DXFLayer
    Public name As String
    Public visible As Boolean = True
End Class
