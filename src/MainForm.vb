''' <summary>
''' Main window; its caption comes from the Go__ExtractIcons1 string resource.
''' </summary>
Public Class MainForm
    Inherits Form

    Public Sub New()
        Text = My.Resources.Go__ExtractIcons1
    End Sub
End Class
