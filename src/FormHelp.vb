''' <summary>
''' Centers the help window on the screen whenever it loads.
''' </summary>
Public Class FormHelp

    Private Sub FormHelp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CenterToScreen()
    End Sub
End Class
