''' <summary>
''' String constants for all communication methods between GUI-Client and <see cref="IGUIParameter">GUI-Server</see>
''' </summary>
Namespace Remoting.ParameterConstants
''' <summary>
''' These keys are Const text and are copied into calling assemblies at compile time, so a changed
''' value takes effect there only after a rebuild. Name, Label, Help and ToolTipText have the same
''' text as the separator keys. State, ToolTipText, IsReadable, IsWriteable, DoPreEdit, DoPostEdit
''' and GetControl have the same text as the navigation node keys. A receiver therefore cannot tell
''' a parameter key from those by its text alone. When several Keys modules are imported, write
''' ParameterConstants.Keys.Name and so on to avoid ambiguous names.
''' </summary>
Public Module Keys
    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Name">IGUIParameter.Name</see>
    ''' </summary>
    Public Const Name As String = "Name"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Style">IGUIParameter.Style</see>
    ''' </summary>
    Public Const Style As String = "Style"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Label">IGUIParameter.Label</see>
    ''' </summary>
    Public Const Label As String = "Label"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.ShortName">IGUIParameter.ShortName</see>
    ''' </summary>
    Public Const ShortName As String = "ShortName"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Help">IGUIParameter.Help</see>
    ''' </summary>
    Public Const Help As String = "Help"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.ToolTipText">IGUIParameter.ToolTipText</see>
    ''' </summary>
    Public Const ToolTipText As String = "ToolTipText"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.StateErrorText">IGUIParameter.StateErrorText</see>
    ''' </summary>
    Public Const StateErrorText As String = "StateErrorText"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.DefaultValue">IGUIParameter.DefaultValue</see>
    ''' </summary>
    Public Const DefaultValue As String = "DefaultValue"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Value">IGUIParameter.Value</see>
    ''' </summary>
    Public Const DisplayValue As String = "DisplayValue"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.PersistentValue">IGUIParameter.PersistentValue</see>
    ''' </summary>
    Public Const PersistentValue As String = "PersistentValue"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.TextLength">IGUIParameter.TextLength</see>
    ''' </summary>
    Public Const TextLength As String = "TextLength"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.ValueList">IGUIParameter.ValueList</see>
    ''' </summary>
    Public Const ValueList As String = "ValueList"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.RangeCount">IGUIParameter.RangeCount</see>
    ''' </summary>
    Public Const RangeCount As String = "RangeCount"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.RangeMaxValues">IGUIParameter.RangeMaxValues</see>
    ''' </summary>
    Public Const RangeMaxValues As String = "RangeMaxValues"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.RangeMinValues">IGUIParameter.RangeMinValues</see>
    ''' </summary>
    Public Const RangeMinValues As String = "RangeMinValues"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Unit">IGUIParameter.Unit</see>
    ''' </summary>
    Public Const Unit As String = "Unit"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.State">IGUIParameter.State</see>
    ''' </summary>
    Public Const State As String = "State"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.Source">IGUIParameter.Source</see>
    ''' </summary>
    Public Const Source As String = "Source"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.ValueIconIndex">IGUIParameter.ValueIconIndex</see>
    ''' </summary>
    Public Const ValueIconIndex As String = "ValueIconIndex"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsOutOfRange">IGUIParameter.IsOutOfRange</see>
    ''' </summary>
    Public Const IsOutOfRange As String = "IsOutOfRange"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsValueOutOfRange">IGUIParameter.IsValueOutOfRange</see>
    ''' </summary>
    Public Const IsValueOutOfRange As String = "IsValueOutOfRange"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsNumeric">IGUIParameter.IsNumeric</see>
    ''' </summary>
    Public Const IsNumeric As String = "IsNumeric"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsReadable">IGUIParameter.IsReadable</see>
    ''' </summary>
    Public Const IsReadable As String = "IsReadable"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsWriteable">IGUIParameter.IsWriteable</see>
    ''' </summary>
    Public Const IsWriteable As String = "IsWriteable"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsExecutable">IGUIParameter.IsExecutable</see>
    ''' </summary>
    Public Const IsExecutable As String = "IsExecutable"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsAction">IGUIParameter.IsAction</see>
    ''' </summary>
    Public Const IsAction As String = "IsAction"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsCommunicationError">IGUIParameter.IsCommunicationError</see>
    ''' </summary>
    Public Const IsCommunicationError As String = "IsCommunicationError"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsDeviceError">IGUIParameter.IsDeviceError</see>
    ''' </summary>
    Public Const IsDeviceError As String = "IsDeviceError"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.IsCommandError">IGUIParameter.IsCommandError</see>
    ''' </summary>
    Public Const IsCommandError As String = "IsCommandError"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.DoPreEdit">IGUIParameter.DoPreEdit</see>
    ''' </summary>
    Public Const DoPreEdit As String = "DoPreEdit"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.DoPostEdit">IGUIParameter.DoPostEdit</see>
    ''' </summary>
    Public Const DoPostEdit As String = "DoPostEdit"

    ''' <summary>
    ''' Constant for <see cref="IGUIParameter.GetControl">IGUIParameter.GetControl</see>
    ''' </summary>
    Public Const GetControl As String = "GetControl"

End Module
End Namespace
