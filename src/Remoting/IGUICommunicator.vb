Namespace Remoting
''' <summary>
''' Returns the possible connection states.
''' </summary>
''' <remarks></remarks>
Public Interface IGUICommunicator


    ''' <summary>
    ''' Gets the infomation whether FDT communication is activ.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>True: FDT active</remarks>
    ReadOnly Property IsFdtCommunication() As Boolean


#Region "Methods"

    ''' <summary>
    ''' Could be implemented in a future release.
    ''' </summary>
    ''' <param name="abAborted"></param>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Default ReadOnly Property CommState(ByVal abAborted As Boolean) As ConnectionStates

    ''' <summary>
    ''' Returns the possible communication status.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property CommunicationInProgressState() As CommunicationInProgressStates
#End Region
End Interface
End Namespace
