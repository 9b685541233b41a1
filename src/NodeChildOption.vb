''' <summary>
''' Lists the possible node attributes
''' </summary>
Public Enum NodeChildOption
    ''' <summary>
    ''' The node state applies to the node item contained in the node
    ''' </summary>
    ''' <remarks></remarks>
    nodeOnly                'Use node state

    ''' <summary>
    ''' The node state applies to the child nodes of the parent node.
    ''' </summary>
    ''' <remarks></remarks>
    childsOnly

    ''' <summary>
    ''' The node state applies to the parent node and child nodes.
    ''' </summary>
    ''' <remarks></remarks>
    nodeAndChilds           'Use parent and child states
End Enum
