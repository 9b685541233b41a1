''' <summary>
''' Declares the callbacks a GUI component uses to reach its host: showing a message box and
''' returning the user's DialogResult, reporting exceptions, writing trace lines, fetching texts
''' from a named dictionary for several keys at once, and working with remote parameters and
''' external controls. The message, exception and trace members take a MethodBase so the receiver
''' knows which method reported. The parameter members take Remoting.IGUIParameter objects, and
''' CreateExternalControl turns a Remoting.IGUIExternalControl into an IGUIDataControl.
''' </summary>
Public Interface IGUINotification
    ''' <summary>
    ''' aMethod names the reporting method, typically MethodBase.GetCurrentMethod(). The other
    ''' defaults match IGUIAppEnvironment.DisplayMessage.
    ''' </summary>
    Function Message( _
        ByVal aMethod As System.Reflection.MethodBase, _
        ByVal aMsgText As String, _
        Optional ByVal aTitle As String = Nothing, _
        Optional ByVal aButtons As MessageBoxButtons = MessageBoxButtons.OK, _
        Optional ByVal aIcon As MessageBoxIcon = MessageBoxIcon.Exclamation, _
        Optional ByVal aDefButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1, _
        Optional ByVal aHelpFile As String = Nothing, _
        Optional ByVal aHelpContext As String = Nothing) As DialogResult

    Sub Exception(ByVal aException As System.Exception, ByVal aMethod As System.Reflection.MethodBase)

    ''' <summary>
    ''' Severity defaults to Information when it is omitted.
    ''' </summary>
    Sub Trace(ByVal aMessage As String, _
              ByVal aMethod As System.Reflection.MethodBase, _
              Optional ByVal aSeverity As IKS.DTM.[Global].Tracing.ITracer.RTSeverity = IKS.DTM.[Global].Tracing.ITracer.RTSeverity.Information)

    Function GetDictionaryTexts(ByVal aDictionary As String, ByVal aKeys() As String) As String()

    Sub SetParameterValue(ByVal aParameter As Remoting.IGUIParameter, ByVal aValue As String)

    Function DoParameterAction(ByVal aParameter As Remoting.IGUIParameter) As Boolean

    Function CreateExternalControl(ByVal aIExternalControl As Remoting.IGUIExternalControl) As IGUIDataControl
End Interface
