' Declares a navigation tree node whose children are reached by index through the default
' ChildNode property, counted by ChildNodeCount, and each of which is again an IGUINavigationNode.
' A node carries a key, text, node items, named parameters, a ParameterState, edit calls and an
' optional external control. Most access and visibility queries take a user level, and several
' also take a NodeChildOption choosing the node, its children or both. The NodeConstants.Keys
' module holds string names matching these members.
Namespace Remoting
''' <summary>
''' Returns the property values IGUINavigationNode.
''' </summary>
''' <remarks></remarks>
Public Interface IGUINavigationNode

#Region "Methods"
    ''' <summary>
    ''' Default property, so node(i) yields a child node directly, and recursing through it walks
    ''' the whole tree.
    ''' </summary>
    Default ReadOnly Property ChildNode(ByVal aChildNodeIndex As Integer) As IGUINavigationNode
    ReadOnly Property ChildNodeCount() As Integer
    ReadOnly Property Text() As String
    ''' <summary>
    ''' The NodeChildOption value picks nodeOnly, childsOnly or nodeAndChilds for the readability
    ''' check.
    ''' </summary>
    ReadOnly Property IsReadable(ByVal aUserLevel As Integer, ByVal aNodeChildOption As NodeChildOption) As Boolean
    ReadOnly Property IsWriteable(ByVal aUserLevel As Integer, ByVal aNodeChildOption As NodeChildOption) As Boolean
    ReadOnly Property IsLocked(ByVal aUserLevel As Integer) As Boolean
    ReadOnly Property HasEditableParameters(ByVal aUserLevel As Integer, ByVal aNodeChildOption As NodeChildOption) As Boolean

    ReadOnly Property Key() As String
    Function IsVisible(ByVal aUserLevel As Integer) As Boolean

    ReadOnly Property NodeItemsCount() As Integer
    Function GetNodeItems() As ArrayList

    Sub SetParameter(ByVal aParameterName As String, ByVal aUserLevel As Integer, ByVal aValue As String)
    Function GetParameterPersistentValue(ByVal aParameterName As String) As String

    ''' <summary>
    ''' State of the node.
    ''' </summary>
    ReadOnly Property State() As ParameterState
    ''' <summary>
    ''' agregate Parameter.State of node parameters and child Parameter.States
    ''' </summary>
    Function UpdateNodeState() As ParameterState

    ''' <summary>
    ''' Takes a parameter name, so each parameter of the node can carry its own tooltip.
    ''' </summary>
    ReadOnly Property ToolTipText(ByVal aParameterName As String) As String

    ''' <summary>
    ''' Returns TRUE if the node has an external control 
    ''' </summary>
    ReadOnly Property IsControl() As Boolean
    ReadOnly Property IsDirectMode() As Boolean

    Function DoPreEdit() As Boolean
    Function DoPostEdit() As Boolean
    ReadOnly Property Environment() As IGUIAppEnvironment

    Function GetExternalControl() As IGUIExternalControl

    Function IsExpanded(ByVal aUserLevel As Integer) As Boolean

    Property CommRequestedByGuiId() As String

    ''' <summary>
    ''' Takes a flag to include children and a user level.
    ''' </summary>
    Function IsInvalidModified(ByVal aCheckChilds As Boolean, ByVal aUserLevel As Integer) As Boolean
    Function IsValidModified(ByVal aCheckChilds As Boolean, ByVal aUserLevel As Integer) As Boolean
    Function IsModified() As Boolean
    ReadOnly Property IsPrintable(ByVal aUserLevel As Integer, ByVal aNodeChildOption As NodeChildOption) As Boolean
#End Region
End Interface
End Namespace
