Namespace Remoting
''' <summary>
''' An external control that a navigation node or parameter hands to IGUINotification.CreateExternalControl.
''' </summary>
Public Interface IGUIExternalControl
End Interface
End Namespace
