' Renders tool strips in the system style but leaves their borders undrawn.
Imports System.Windows.Forms   

Public Class CustomRenderer
    Inherits ToolStripSystemRenderer

    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
        'Do Nothing.  
    End Sub
End Class
