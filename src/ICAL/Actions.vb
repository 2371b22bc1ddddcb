Namespace ICAL
    ''' <summary>
    ''' The CAL layer's Actions, which CALFactory.Actions creates.
    ''' </summary>
    Public Interface Actions
    End Interface
End Namespace
