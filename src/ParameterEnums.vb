''' <summary>
''' Entspricht der Nachricht 109: ValuesSourceStates
''' </summary>
''' <remarks>
''' Each member is a separate bit (1, 2, 4, 8, 16), so values combine. For example, Changed Or
''' Invalide is 6; test single states with And, not with =. No member is 0, so a zero value has no
''' name.
''' </remarks>
<Flags()>
Public Enum ParameterState
    ''' <summary>
    ''' The parameter value is not different to the physical value.
    ''' </summary>
    ''' <remarks></remarks>
    UnChanged = 1

    ''' <summary>
    ''' The parameter value is different to the physical value.
    ''' </summary>
    ''' <remarks></remarks>
    Changed = 2

    ''' <summary>
    ''' The parameter value is invalid.
    ''' </summary>
    ''' <remarks></remarks>
    Invalide = 4       'In any case some Messages will be displayed

    ''' <summary>
    ''' The parameter value is changed on the device.
    ''' </summary>
    ''' <remarks></remarks>
    Dynamic = 8

    ''' <summary>
    ''' The parameter is not secure
    ''' </summary>
    ''' <remarks></remarks>
    Insecure = 16
End Enum

''' <summary>
''' Entspricht der Nachricht 106: ParameterStyles
''' </summary>
''' <remarks></remarks>
Public Enum ParameterStyle
    ''' <summary>
    ''' Implicit values run from 0 to 6; None is 0, which is also the value of an unset
    ''' ParameterStyle.
    ''' </summary>
    None
    Text
    List
    BitList
    [Check]
    Button                   'just display the background color
    ButtonExternControl     'call desc?
End Enum

''' <summary>
''' Possible sources for a paramters data 
''' </summary>
''' <remarks></remarks>
Public Enum ParameterSource
    ''' <summary>
    ''' The value is read from the description
    ''' </summary>
    ''' <remarks></remarks>
    Initial

    ''' <summary>
    ''' The value is read from the persistent
    ''' </summary>
    ''' <remarks></remarks>
    Dataset

    ''' <summary>
    ''' The value is read from the device
    ''' </summary>
    ''' <remarks></remarks>
    Device
End Enum
