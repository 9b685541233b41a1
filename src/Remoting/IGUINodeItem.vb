Namespace Remoting
''' <summary>
''' Read IsParameter or IsSeparator before using GetParameter or GetSeparator.
''' </summary>
Public Interface IGUINodeItem
    ReadOnly Property Name() As String
    ReadOnly Property IsParameter() As Boolean
    ReadOnly Property IsSeparator() As Boolean
    ''' <summary>
    ''' Declared as a property despite the Get prefix, like GetSeparator below.
    ''' </summary>
    ReadOnly Property GetParameter() As Remoting.IGUIParameter

    ReadOnly Property GetSeparator() As IGUISeparator

#Region "Methods"
    ''' <summary>
    ''' Each check takes the user level as an Integer, matching IGUIMirror.UserLevel.
    ''' </summary>
    Function IsVisible(ByVal anUserLevel As Integer) As Boolean
    Function IsLocked(ByVal anUserLevel As Integer) As Boolean
    Function IsExecutable(ByVal anUserLevel As Integer) As Boolean
    Function IsEditable(ByVal anUserLevel As Integer) As Boolean
    Function IsReadable(ByVal anUserLevel As Integer) As Boolean
#End Region
End Interface
End Namespace
