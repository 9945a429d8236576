Namespace ConnectIt_Configuration
''' <summary>
''' Shown while the configuration loads: the product name and version.
''' </summary>
Public Class Splash
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole window in code: one label fills the client area, so the centred text stays
    ''' centred in the fixed 320 by 120 window.
    ''' </summary>
    Public Sub New()
        Dim lblProduct As New Label
        lblProduct.Dock = DockStyle.Fill
        lblProduct.TextAlign = ContentAlignment.MiddleCenter
        lblProduct.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
        Me.Controls.Add(lblProduct)
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        ' With no control box there is no close button; frmConfiguration_Load closes the splash
        ' once loading ends or fails.
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Size = New Size(320, 120)
    End Sub

End Class
End Namespace
