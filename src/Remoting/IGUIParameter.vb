' Declares a parameter as the GUI sees it: value, default and persistent values as strings, range
' limits, labels and help, a display style, access and error flags, and a ParameterState. The
' persistent value and tooltip are looked up for a given navigation node, while icon indexes point
' into image lists held elsewhere.
Namespace Remoting
Public Interface IGUIParameter
    ReadOnly Property Name() As String
    ReadOnly Property Value() As String
    ReadOnly Property DefaultValue() As String
    ''' <summary>
    ''' Default property indexed by a node, so param(node) returns the persistent value for that
    ''' node.
    ''' </summary>
    Default ReadOnly Property PersistentValue(ByVal aNode As IGUINavigationNode) As String

    ReadOnly Property RangeMinValueAbsolute() As String
    ReadOnly Property RangeMaxValueAbsolute() As String
    ReadOnly Property RangeCount() As Integer
    ReadOnly Property RangeMaxValues() As String()
    ReadOnly Property RangeMinValues() As String()
    ''' <summary>
    ''' Overloaded: one form checks a supplied string, the other takes no argument.
    ''' </summary>
    Function IsOutOfRange(ByVal aValue As String) As Boolean
    Function IsOutOfRange() As Boolean

    ReadOnly Property Label() As String
    ReadOnly Property ShortName() As String
    ReadOnly Property Help() As String
    ReadOnly Property ToolTipText(ByVal aNode As IGUINavigationNode) As String
    ReadOnly Property Unit() As String
    ReadOnly Property Style() As ParameterStyle
    ReadOnly Property IsNumeric() As Boolean
    ReadOnly Property TextLength() As Integer

    ReadOnly Property IsReadable() As Boolean
    ReadOnly Property IsWriteable() As Boolean
    ReadOnly Property IsExecutable() As Boolean
    ReadOnly Property IsAction() As Boolean
    ReadOnly Property ValueList() As String

    ReadOnly Property IsCommunicationError() As Boolean
    ReadOnly Property IsDeviceError() As Boolean
    ReadOnly Property IsCommandError() As Boolean

    ''' <summary>
    ''' Holds flag bits, so several states can be set at once; test them with And.
    ''' </summary>
    ReadOnly Property State() As ParameterState
    ReadOnly Property StateErrorText() As String
    ReadOnly Property Source() As ParameterSource

    Function DoPreEdit() As Boolean
    Function DoPostEdit() As Boolean
    Function GetExternalControl() As IGUIExternalControl

    ReadOnly Property ValueIconIndex() As Integer
    ReadOnly Property IsInvalidModified() As Boolean
    ReadOnly Property ParameterIconIndex() As Integer
    ReadOnly Property IsUpperCase() As Boolean
    Property ProtectedByEdit() As Boolean
End Interface
End Namespace
