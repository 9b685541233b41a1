Namespace Remoting

''' <summary>
''' Implicit values run from 0 to 4 in this order. The SetDataSetModified remarks compare the
''' current state with less-than against AllDataLoaded, so reordering members changes that test.
''' </summary>
Public Enum InstanceDataSetStates
    None
    Initial
    AllDataLoaded   'Instance completly loaded / matches with device
    ValidModified
    InvalidModified    'Invalid data is contained in the InstanceDatSet
End Enum

''' <summary>
''' Lists the possible states of the device.
''' </summary>
Public Enum DataSourceStates
    None
    Initial             ' => no Dataset
    InitialLocked       ' => no Dataset
    Dataset             ' => no Device
    DatasetLocked
    Device              ' => no Dataset
    DeviceLocked
    DatasetDevice      ' dataset and device functions possible (DoS, DoD)
    DatasetLockedDevice
    DatasetDeviceLocked
    DatasetLockedDeviceLocked
End Enum

''' <summary>
''' Lists the possible states during communication
''' </summary>
''' <remarks></remarks>
Public Enum CommunicationInProgressStates
    ''' <summary>
    ''' None is 0, the value of an unset field, and CommunicationInProgress is 1.
    ''' </summary>
    None
    CommunicationInProgress
End Enum

''' <summary>
''' Lists the possible connection states to the device.
''' </summary>
''' <remarks></remarks>
Public Enum ConnectionStates
    None
    Connecting
    Validating
    ValidConnected
    InvalidConnected
    Disconnecting
    Disconnected
    Disturbed
End Enum
End Namespace
