Namespace Remoting
''' <summary>
''' Gets the properties of a call.
''' </summary>
''' <remarks></remarks>
Public Interface IGUIFunctionCall
    ''' <summary>
    ''' This is an Integer here, whereas IGUIControl.FunctionId is a String.
    ''' </summary>
    ReadOnly Property FunctionId() As Integer 'Bestimmt das Vorhandensein von Output-Parameter.
    ReadOnly Property IsOnline() As Boolean
End Interface
End Namespace
