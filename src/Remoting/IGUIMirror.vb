Namespace Remoting
''' <summary>
''' Contract through which the GUI reaches navigation groups, their parameters, recordings and the
''' current user's rights; many members return Boolean, whose meaning is left to the implementation.
''' </summary>
Public Interface IGUIMirror
    Sub DoGlobalValidate()
    ''' <summary>
    ''' StartRecording, StopRecording and RestoreRecorded are all keyed by the same invoke id
    ''' string.
    ''' </summary>
    Sub StartRecording(ByVal astrInvokeId As String)
    ''' <summary>
    ''' Takes the invoke id given to StartRecording plus two flags, abDelete and abCyclicRefresh.
    ''' </summary>
    Sub StopRecording(ByVal astrInvokeId As String, ByVal abDelete As Boolean, ByVal abCyclicRefresh As Boolean)
    ''' <summary>
    ''' Unlike StopRecording, this takes the invoke id alone, with no flags.
    ''' </summary>
    Sub RestoreRecorded(ByVal astrInvokeId As String)

    ''' <summary>
    ''' Looks a group up by its group id, while GetRootGroupOfFunction starts from a function id;
    ''' both return IGUINavigationNode.
    ''' </summary>
    Function GetGroup(ByVal astrGroupId As String) As IGUINavigationNode
    Function GetRootGroupOfFunction(ByVal astrFuncId As String) As IGUINavigationNode

    ''' <summary>
    ''' An Integer of the same kind that SetParameterValue takes as aUserLevel and that
    ''' IGUINodeItem's Is methods take as anUserLevel.
    ''' </summary>
    ReadOnly Property UserLevel() As Integer
    ReadOnly Property UserRole() As UserRoleStates

    ''' <summary>
    ''' RegisterGroup and DeregisterGroup take the same four arguments: group id, aspect, observer
    ''' and notify flag.
    ''' </summary>
    Function RegisterGroup(ByVal astrGroupId As String, ByVal astrAspect As String, ByVal aTrigger As IGUIObserver, ByVal abNotify As Boolean) As Boolean
    Function DeregisterGroup(ByVal astrGroupId As String, ByVal astrAspect As String, ByVal aTrigger As IGUIObserver, ByVal abNotify As Boolean) As Boolean

    ''' <summary>
    ''' astrGuiId also appears in WriteGroupParameter, DoParameterAction and
    ''' CancelReadWriteParameter.
    ''' </summary>
    Function ReadGroupParameter(ByVal astrGuiId As String, ByVal astrGroupId As String, ByVal astrAspect As String, ByVal aReadChilds As Boolean) As Boolean
    ''' <summary>
    ''' aWriteChilds plays the role that aReadChilds has in ReadGroupParameter.
    ''' </summary>
    Function WriteGroupParameter(ByVal astrGuiId As String, ByVal astrGroupId As String, ByVal astrAspect As String, ByVal aWriteChilds As Boolean) As Boolean
    ''' <summary>
    ''' anMilliseconds is the refresh interval; the other arguments match ReadGroupParameter.
    ''' </summary>
    Function CyclicRefreshGroupParameter(ByVal anMilliseconds As Integer, ByVal astrGuiId As String, ByVal astrGroupId As String, ByVal astrAspect As String, ByVal aReadChilds As Boolean) As Boolean
    ''' <summary>
    ''' Differs from IGUINotification.DoParameterAction by also taking astrGuiId.
    ''' </summary>
    Function DoParameterAction(ByVal astrGuiId As String, ByVal aParameter As IGUIParameter) As Boolean
    ''' <summary>
    ''' Takes only the Gui id, with no group, aspect or parameter.
    ''' </summary>
    Function CancelReadWriteParameter(ByVal astrGuiId As String) As Boolean
    ''' <summary>
    ''' Identifies its target by a function call string and a node key rather than by group id and
    ''' aspect.
    ''' </summary>
    Function PrintGroupParameter(ByVal astrFunctionCall As String, ByVal astrNodeKey As String, ByVal aPrintChilds As Boolean) As Boolean

    ''' <summary>
    ''' Unlike IGUINotification.SetParameterValue, this returns Boolean and takes an explicit user
    ''' level.
    ''' </summary>
    Function SetParameterValue(ByVal aParameter As IGUIParameter, ByVal aUserLevel As Integer, ByVal aValue As String) As Boolean

    ''' <summary>
    ''' IGUINotification.Message's defaults match this environment's DisplayMessage.
    ''' </summary>
    ReadOnly Property Environment() As IGUIAppEnvironment

    Function IsValidActiveXFunctionCall(ByVal aFunctionCall As String) As Boolean
    ''' <summary>
    ''' Looks a parameter up by name alone, without a group or aspect.
    ''' </summary>
    Function GetParameter(ByVal astrName As String) As IGUIParameter
    ''' <summary>
    ''' Takes the same kind of function call string that PrintGroupParameter receives.
    ''' </summary>
    Function IsFunctionPrintable(ByVal aFunctionCall As String) As Boolean
End Interface
End Namespace
