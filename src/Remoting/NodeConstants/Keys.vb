''' <summary>
''' String constants for all communication methods between GUI-Client and GUI-Server regarding <see cref="IGUINavigationNode">Node Manager</see>
''' </summary>
''' <remarks></remarks>
Namespace Remoting.NodeConstants
''' <summary>
''' Each value is the same text as its constant's name. As Const members, the texts are copied into
''' every assembly that uses them at compile time, so a changed value reaches other assemblies only
''' after they are rebuilt. Several texts also appear in the other Keys modules, for example State,
''' ToolTipText, IsLocked, IsVisible, IsReadable, IsWriteable, DoPreEdit, DoPostEdit and GetControl,
''' so the string alone does not tell whether a node, item or parameter is meant. NodeConstants,
''' NodeItemConstants, ParameterConstants and SeparatorConstants each declare a module named Keys
''' with overlapping member names, so code importing more than one of these namespaces must qualify
''' a key, as in NodeConstants.Keys.State.
''' </summary>
Public Module Keys
    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.ChildNode">IGUINavigationNode.ChildNode</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ChildNode As String = "ChildNode"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.ChildNodeCount">IGUINavigationNode.ChildNodeCount</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ChildNodeCount As String = "ChildNodeCount"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.Text">IGUINavigationNode.Text</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Text As String = "Text"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.Key">IGUINavigationNode.Key</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Key As String = "Key"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsReadable">IGUINavigationNode.IsReadable</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsReadable As String = "IsReadable"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsWriteable">IGUINavigationNode.IsWriteable</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsWriteable As String = "IsWriteable"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsLocked">IGUINavigationNode.IsLocked</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsLocked As String = "IsLocked"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.HasEditableParameters">IGUINavigationNode.HasEditableParameters</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const HasEditableParameters As String = "HasEditableParameters"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsVisible">IGUINavigationNode.IsVisible</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsVisible As String = "IsVisible"

    ''' <summary>
    '''  Constant for <see cref="IGUINavigationNode.GetParameters">IGUINavigationNode.GetParameters</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GetParameters As String = "GetParameters"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.GetNodeItems">IGUINavigationNode.GetNodeItems</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GetNodeItems As String = "GetNodeItems"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.GetNodeItemsByGuiProxy">IGUINavigationNode.GetNodeItemsByGuiProxy</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GetNodeItemsByGuiProxy As String = "GetNodeItemsByGuiProxy"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.SetParameter">IGUINavigationNode.SetParameter</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SetParameter As String = "SetParameter"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.GetParameterPersistentValue">IGUINavigationNode.GetParameterPersistentValue</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GetParameterPersistentValue As String = "GetParameterPersistentValue"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.State">IGUINavigationNode.State</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const State As String = "State"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.UpdateNodeState">IGUINavigationNode.UpdateNodeState</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const UpdateNodeState As String = "UpdateNodeState"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.ToolTipText">IGUINavigationNode.ToolTipText</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ToolTipText As String = "ToolTipText"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsControl">IGUINavigationNode.IsControl</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsControl As String = "IsControl"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsDirectMode">IGUINavigationNode.IsDirectMode</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsDirectMode As String = "IsDirectMode"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.DoPreEdit">IGUINavigationNode.DoPreEdit</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DoPreEdit As String = "DoPreEdit"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.DoPostEdit">IGUINavigationNode.DoPostEdit</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DoPostEdit As String = "DoPostEdit"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.Environment">IGUINavigationNode.Environment</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Environment As String = "Environment"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.GetControl">IGUINavigationNode.GetControl</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GetControl As String = "GetControl"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.IsExpanded">IGUINavigationNode.IsExpanded</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IsExpanded As String = "IsExpanded"

    ''' <summary>
    ''' Constant for <see cref="IGUINavigationNode.CommRequestedByGuiId">IGUINavigationNode.CommRequestedByGuiId</see>
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CommRequestedByGuiId As String = "CommRequestedByGuiId"

End Module
End Namespace
