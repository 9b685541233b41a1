' Declares a separator item with name, label, help and tooltip text, all read-only.
Namespace Remoting
Public Interface IGUISeparator
    ReadOnly Property Name() As String
    ReadOnly Property Label() As String
    ReadOnly Property Help() As String
    ReadOnly Property ToolTipText() As String
End Interface
End Namespace
