Namespace Remoting
''' <summary>
''' DisplayMessage defaults to a single OK button, the Exclamation icon and Button1 as the default
''' button. The returned DialogResult is the button the user chose.
''' </summary>
Public Interface IGUIAppEnvironment
    ''' <summary>
    ''' Entspricht der Nachricht 120: MessageBox
    ''' </summary>
    ''' <param name="aMsgText"></param>
    ''' <param name="aTitle"></param>
    ''' <param name="aButtons"></param>
    ''' <param name="aIcon"></param>
    ''' <param name="aDefButton"></param>
    ''' <param name="aHelpFile"></param>
    ''' <param name="aHelpContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function DisplayMessage( _
        ByVal aMsgText As String, _
        Optional ByVal aTitle As String = Nothing, _
        Optional ByVal aButtons As MessageBoxButtons = MessageBoxButtons.OK, _
        Optional ByVal aIcon As MessageBoxIcon = System.Windows.Forms.MessageBoxIcon.Exclamation, _
        Optional ByVal aDefButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1, _
        Optional ByVal aHelpFile As String = Nothing, _
        Optional ByVal aHelpContext As String = Nothing) As DialogResult

    ''' <summary>
    ''' Entspricht der Nachricht 124: LogMessage (obwohl Error-Level)
    ''' </summary>
    ''' <param name="aMsgText"></param>
    ''' <remarks></remarks>
    Sub LogErrorMessage(ByVal aMsgText As String)

#Region "Properties"
    ReadOnly Property ApplicationPath() As String 'Entspricht der Nachricht 117: GetMailDirPath

    ''' <summary>
    ''' Both the default and the result are Object, so the caller must cast the returned value to
    ''' the type it expects.
    ''' </summary>
    Function GetConfigValue(ByVal aKey As String, ByVal aDefaultValue As Object) As Object

    ReadOnly Property PrivateDialogEnabled() As Boolean	'Entspricht der Nachricht 118: PrivateDialogArea
#End Region
End Interface
End Namespace
