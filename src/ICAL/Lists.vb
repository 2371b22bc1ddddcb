Namespace ICAL
    ''' <summary>
    ''' The CAL layer's Lists, which CALFactory.Lists creates.
    ''' </summary>
    Public Interface Lists
    End Interface
End Namespace
