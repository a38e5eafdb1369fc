''' <summary>
''' Main window captioned "lbdemo" that shows the embedded logo as its background image.
''' </summary>
Public Class MainForm
    Inherits Form

    Public Sub New()
        Text = "lbdemo"
        BackgroundImage = My.Resources.lblogo
    End Sub
End Class
