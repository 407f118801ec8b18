' Defines a context-menu entry that shows Text and acts on an IP address.
Option Explicit On
Option Strict On


Public Interface IContextMenuItemProvider
    Sub Execute(ByVal ipAddress As System.Net.IPAddress)
    ReadOnly Property Text() As String
End Interface
