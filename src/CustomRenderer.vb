''' <summary>
''' Renders tool strips but skips border painting entirely, including RenderToolStripBorder event
''' handlers.
''' </summary>
Public Class CustomRenderer
    Inherits ToolStripRenderer
    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
    End Sub
End Class
