Public Interface IGUIDataControl
    ReadOnly Property IsExternal() As Boolean
    ''' <summary>
    ''' FormControl is a Windows Forms control and must only be used from the thread that created
    ''' its handle.
    ''' </summary>
    ReadOnly Property FormControl() As System.Windows.Forms.Control
    Sub SetLanguage(ByVal astrLanguage As String)
    ''' <summary>
    ''' Close the form
    ''' Called after an Cancel or OK Action by the Action Area
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function Close() As Boolean

    Function UpdateData() As Boolean
End Interface
