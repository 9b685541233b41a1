Namespace Remoting
''' <summary>
''' A read-only view that holds only the line texts and image paths; the Line1Label to Line3Label
''' captions exist only on IGUIIdentification.
''' </summary>
Public Interface IGUIIdentificationData
#Region "Properties"
    ReadOnly Property Line1Text() As String
    ReadOnly Property Line2Text() As String
    ReadOnly Property Line3Text() As String

    'file path of the images
    ReadOnly Property DeviceImagePath() As String
    ReadOnly Property CompanyImagePath() As String

    'url path of the images
    ReadOnly Property DeviceImageUrlPath() As String
    ReadOnly Property CompanyImageUrlPath() As String
#End Region

End Interface
End Namespace
