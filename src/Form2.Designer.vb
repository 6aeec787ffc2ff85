Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents chLay As System.Windows.Forms.CheckedListBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.chLay = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'chLay
        '
        Me.chLay.CheckOnClick = True
        Me.chLay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chLay.Location = New System.Drawing.Point(0, 0)
        Me.chLay.Name = "chLay"
        Me.chLay.Size = New System.Drawing.Size(176, 214)
        Me.chLay.TabIndex = 1
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(176, 219)
        Me.Controls.Add(Me.chLay)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Layers"
        Me.ResumeLayout(False)

    End Sub

End Class
