Namespace Remoting
''' <summary>
''' Stores data from the GUI.
''' </summary>
''' <remarks></remarks>
Public Interface IGUIDataServer
    ReadOnly Property IsRemote() As Boolean

#Region "Register and Deregister GUI"
    ''' <summary>
    ''' Register a GUI.
    ''' </summary>
    ''' <param name="anContext"></param>
    ''' <param name="aGuiObserver"></param>
    ''' <returns></returns>
    ''' <remarks>ccComplete = datamodel and communication control
    ''' ccDataModel = datamodel control only
    ''' ccCommunication = communication control only</remarks>
    Function RegisterGuiObserver(ByVal anContext As Remoting.IGUIObserver.eControlingContext, _
                                 ByVal aGuiObserver As Remoting.IGUIObserver) As Boolean

    ''' <summary>
    ''' Deregister a GUI.
    ''' </summary>
    ''' <param name="anContext"></param>
    ''' <param name="aGuiObserver"></param>
    ''' <returns></returns>
    ''' <remarks>ccComplete = datamodel and communication control
    ''' ccDataModel = datamodel control only
    ''' ccCommunication = communication control only</remarks>
    Function DeregisterGuiObserver(ByVal anContext As Remoting.IGUIObserver.eControlingContext, _
                                   ByVal aGuiObserver As Remoting.IGUIObserver) As Boolean

    ''' <summary>
    ''' Returns the number of registered GUIs.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property RegisteredGuiCount() As Integer

    ReadOnly Property Mirror() As IGUIMirror
    Function GetLanguageText(ByVal astrKey As String) As String
    'Namens conflikt zwischen Fdt.Dtm global table , 
    'Functional Group und Common Dictionary
    'Diese Funktion als Dictionary Text zurückliefert werden den der key überschreibt jeden ander key oder Name
    Function GetDictionaryTexts(ByVal astrDictionary As String, ByVal astrKeys() As String) As String()
    ''' <summary>
    ''' The result is a non-generic Hashtable, so keys and values arrive as Object and the caller
    ''' must cast them.
    ''' </summary>
    Function GetTableEntries(ByVal astrTableName As String) As Hashtable
    Function GetMainTableEntries() As Hashtable
    Function GetHelpMenuEntries() As Hashtable

    ReadOnly Property ApplicationData() As IGUIApplicationArea
    ReadOnly Property IdentificationData() As IGUIIdentificationData

    Function IsDeviceDataSource() As Boolean
    ReadOnly Property DataState() As IGUIDataState

    ''' <summary>
    ''' Here the function call is identified by a string, while IGUIFunctionCall.FunctionId is an
    ''' Integer and IGUIControl.FunctionId is a String.
    ''' </summary>
    Function GetFunctionCall(ByVal astrFunctionCall As String) As IGUIFunctionCall

    ReadOnly Property Communicator() As IGUICommunicator

    ''' <summary>
    ''' Set the InstanceDataSetState 
    ''' If the actual InstanceDataSetState < InstanceDataSetStates.AllDataLoaded then
    '''     => means that Node part is also set
    ''' Raise an ValidModified Event
    ''' </summary>
    ''' <param name="astrFuncId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SetDataSetModified(ByVal astrFuncId As String) As Boolean

    ''' <summary>
    ''' Delayed communication through ActionArea, Menu, ...
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Aufruf über Mirror, weil Funktionsaufruf über Proxy</remarks>
    Function OnTerminateGUI(ByVal abIsDeviceDataSource As Boolean, ByVal astrInvokeId As String) As Boolean

    Function DoSaveRequest() As Boolean

    ''' <summary>
    ''' Takes the invoke id as a string, the same type that IGUIControl.InvokeId and
    ''' IGUIObserver.InvokeId return.
    ''' </summary>
    Function CloseActiveXControlRequest(ByVal astrInvokeId As String) As Boolean
#End Region
End Interface
End Namespace
