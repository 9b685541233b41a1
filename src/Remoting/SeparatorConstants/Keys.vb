''' <summary>
''' String constants for all communication methods between GUI-Client and <see cref="IGUISeparator">GUI-Server</see>
''' </summary>
Namespace Remoting.SeparatorConstants
''' <summary>
''' All four texts equal the like-named keys in ParameterConstants.Keys, and Name also equals
''' NodeItemConstants.Keys.Name.
''' </summary>
Public Module Keys

    ''' <summary>
    ''' Constant for <see cref="IGUISeparator.Name">IGUISeparator.Name</see>
    ''' </summary>
    Public Const Name As String = "Name"

    ''' <summary>
    ''' Constant for <see cref="IGUISeparator.Label">IGUISeparator.Label</see>
    ''' </summary>
    Public Const Label As String = "Label"

    ''' <summary>
    ''' Constant for <see cref="IGUISeparator.Help">IGUISeparator.Help</see>
    ''' </summary>
    Public Const Help As String = "Help"

    ''' <summary>
    ''' Constant for <see cref="IGUISeparator.ToolTipText">IGUISeparator.ToolTipText</see>
    ''' </summary>
    Public Const ToolTipText As String = "ToolTipText"


End Module
End Namespace
