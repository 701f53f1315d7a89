'Stand-in for Visual WebGUI's Gizmox.WebGUI.Forms.RegisteredComponent, with only what the page reads.
Namespace Gizmox.WebGUI.Forms
    Public Class RegisteredComponent
        Public Property ID As Long
    End Class
End Namespace
