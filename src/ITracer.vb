Namespace Global.IKS.DTM.[Global].Tracing
''' <summary>
''' The tracer whose severities IGUINotification.Trace takes.
''' </summary>
Public Interface ITracer
    Enum RTSeverity
        Information
    End Enum
End Interface
End Namespace
