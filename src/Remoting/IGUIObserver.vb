Namespace Remoting
''' <summary>
''' Returns the enumerated type of events.
''' </summary>
''' <remarks></remarks>
Public Interface IGUIObserver

#Region "Enumeration"
    ''' <summary>
    ''' Shows the possible events.
    ''' </summary>
    ''' <remarks></remarks>
    Enum GuiManEventType
        ''' <summary>
        ''' Members take implicit values from 0 in declaration order, so inserting or reordering an
        ''' event shifts the number of every later one; add new events at the end.
        ''' </summary>
        GuiInit
        GuiEnable
        GuiDisable
        GuiLock
        GuiUnlock
        GuiUnlockUserDialog
        GuiUnlockUserDialogRespLock
        GuiUpdateAll
        GuiCloseAll
        GuiValidateData      'from Dtm
        GuiExit
        GuiCyclicRefresh
        GuiUpdateStates
        DataModelCreated
        DoWriteParameter
        FdtUploadEnded
        FdtDownloadEnded
        DoneReadNodeParameter
        DoneWriteNodeParameter
        DoneWriteParameter
        SetCommunicationInProgressState
        SetCommunication
        SetConnectionState
        SetDataSourceState
        SetInstanceDataSet
        SetUserLevel
        SetProcessProgress  'ProgressWindow connect
        SetLanguage         'Change language
        ActionUpdateGUI
        DataModelUpdate
    End Enum

    ''' <summary>
    ''' ccUnknown is 0, which is also the value of an unset eControlingContext.
    ''' </summary>
    Enum eControlingContext
        ccUnknown
        ccDataModel
        ccCommunication
        ccComplete
    End Enum
#End Region

#Region "Methods"
    ''' <summary>
    ''' Function to trigger the events.
    ''' </summary>
    ''' <param name="aEvent">Possible events.</param>
    ''' <param name="aEventParameter">Contains the changed parameter.</param>
    ''' <returns></returns>
    ''' <remarks>Triggers the events so that the GUI can be updated.</remarks>
    Function GUIEvent(ByVal aEvent As GuiManEventType, Optional ByVal aEventParameter As Object = Nothing) As Boolean
    ReadOnly Property InvokeId() As String

    Function Release() As Integer
#End Region
End Interface
End Namespace
