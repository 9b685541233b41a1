Namespace Remoting
''' <summary>
''' Returns the property DataSourceState.
''' </summary>
''' <remarks></remarks>
Public Interface IGUIDataState

#Region "Methods"
    ''' <summary>
    ''' Returns the time from which data are populated.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Depending on what data source, the result data is populated with data from the description, persistent or device.</remarks>
    ReadOnly Property InstanceDataSetState() As InstanceDataSetStates

    ''' <summary>
    ''' Returns the state of the device.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Returns the currently possible function calls.</remarks>
    ReadOnly Property DataSourceState() As DataSourceStates

    ReadOnly Property IsForeignLocked() As Boolean

    Function LockData() As Boolean
    Function UnlockData() As Boolean
#End Region
End Interface
End Namespace
