''' <summary>
''' Holds one shared table of message format strings, indexed by the Keys enum; Item reads an entry
''' and SetLanguageText overwrites it, so a translated text replaces the default for every later
''' caller in the process.
''' </summary>
Public Class CGUIMessages
#Region "Mandatory Keys"
    Private Const cErrEvaluateEntry As String = "Error evaluating entry of XML Configuration (DTMCommon): table={0}, key={1}"
    Private Const cWarnKeyNotFound As String = "Warning key not supported in XML Configuration (DTMCommon): table={0}, key={1}"
#End Region

#Region "Keys"
    Enum Keys
        ErrEvaluateEntry
        WarnKeyNotFound
    End Enum

#End Region

#Region "Links"
    ''' <summary>
    ''' Array order must match Keys, so ErrEvaluateEntry reads index 0 and WarnKeyNotFound index 1;
    ''' a Keys value outside 0 to 1 throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared m_Message() As String = New String() {cErrEvaluateEntry, cWarnKeyNotFound}
    Public Shared ReadOnly Property Item(ByVal key As Keys) As String
        Get
            Return m_Message(key)
        End Get
    End Property
    Public Shared Sub SetLanguageText(ByVal aKey As Keys, ByVal aText As String)
        m_Message(aKey) = aText
    End Sub
#End Region
End Class
