Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub chLay_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles chLay.ItemCheck
        ' ItemCheck fires before the box changes, so e.NewValue gives the new state; Indeterminate
        ' leaves visibility unchanged.
        If e.NewValue = CheckState.Checked Then
            ' List items must be in the same order as the layers in Entities.
            DirectCast(DXFImportDemoVb.FCADImage.converter.layers.Entities(e.Index), DXFImport.DXFLayer).visible = True
        End If
        If e.NewValue = CheckState.Unchecked Then
            DirectCast(DXFImportDemoVb.FCADImage.converter.layers.Entities(e.Index), DXFImport.DXFLayer).visible = False
        End If
        Me.Close()
    End Sub

End Class
