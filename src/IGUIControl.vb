''' <summary>
''' ComVisible(False) keeps this interface out of COM exposure even when the assembly itself is
''' COM-visible.
''' </summary>
<Runtime.InteropServices.ComVisible(False)>
Public Interface IGUIControl
    ''' <summary>
    ''' For requestId = "name"
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Calls the designated function (e.g. ESD.PhysicalDevice)</remarks>
    ReadOnly Property FunctionCall() As String           'e.g. ESD.PhysicalDevice  (funcId)

    ReadOnly Property FunctionId() As String

    'not None for FDT-Communication
    ReadOnly Property InvokeId() As String

    ''' <summary>
    ''' This is a ParameterState flags value and may combine several bits.
    ''' </summary>
    ReadOnly Property GetGUIDataSetState() As ParameterState

    Property CloseRequestedByActionArea() As Boolean
End Interface
