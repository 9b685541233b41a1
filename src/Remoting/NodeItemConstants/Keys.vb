Namespace Remoting.NodeItemConstants
''' <summary>
''' String constants for all communication methods between GUI-Client and <see cref="IGUINodeItem">GUI-Server</see>
''' </summary>
Public Module Keys
    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.Name">IGUINodeItem.Name</see>
    ''' </summary>
    Public Const Name As String = "Name"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.IsSeparator">IGUINodeItem.IsSeparator</see>
    ''' </summary>
    Public Const IsSeparator As String = "IsSeparator"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.IsParameter">IGUINodeItem.IsParameter</see>
    ''' </summary>
    Public Const IsParameter As String = "IsParameter"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.GetParameter">IGUINodeItem.GetParameter</see>
    ''' </summary>
    Public Const GetParameter As String = "GetParameter"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.GetSeparator">IGUINodeItem.GetSeparator</see>
    ''' </summary>
    Public Const GetSeparator As String = "GetSeparator"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.IsEditable">IGUINodeItem.IsEditable</see>
    ''' </summary>
    Public Const IsEditable As String = "IsEditable"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.IsLocked">IGUINodeItem.IsLocked</see>
    ''' </summary>
    Public Const IsLocked As String = "IsLocked"

    ''' <summary>
    ''' Constant for <see cref="IGUINodeItem.IsVisible">IGUINodeItem.IsVisible</see>
    ''' </summary>
    Public Const IsVisible As String = "IsVisible"

End Module

End Namespace
