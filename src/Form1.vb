''' <summary>
''' Main form that loads its background image from the bg resource when constructed.
''' </summary>
Public Class Form1
    Inherits Global.System.Windows.Forms.Form

    Public Sub New()
        Me.BackgroundImage = Global.My.Resources.Resource1.bg
    End Sub
End Class
