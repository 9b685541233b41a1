Namespace Remoting
''' <summary>
''' Both image lists are untyped Hashtables; their keys and values are Object and need casting.
''' </summary>
Public Interface IGUIApplicationArea

    ''' <summary>
    ''' Returns the TypeTable ImageList vom SVM (image_list)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Index = image_index </remarks>
    ReadOnly Property ParameterImageList() As Hashtable

    ReadOnly Property ValueImageList() As Hashtable

    ReadOnly Property ShowInvisibleParameter() As Boolean
End Interface
End Namespace
