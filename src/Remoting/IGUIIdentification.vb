' Describes three labelled text lines plus device and company images, each image given both as a
' file path and as a URL path; all members are read-write.
Namespace Remoting
Public Interface IGUIIdentification
#Region "Properties"
    Property Line1Label() As String
    Property Line1Text() As String

    Property Line2Label() As String
    Property Line2Text() As String

    Property Line3Label() As String
    Property Line3Text() As String

    'file path of the images
    Property DeviceImagePath() As String
    Property CompanyImagePath() As String

    'url path of the images
    Property DeviceImageUrlPath() As String
    Property CompanyImageUrlPath() As String
#End Region

End Interface
End Namespace
