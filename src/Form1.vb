''' <summary>
''' Main window titled MiniComPort that shows a bundled logo image as its background.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "MiniComPort"
        Me.BackgroundImage = My.Resources.IXVIVAN_logo
    End Sub
End Class
