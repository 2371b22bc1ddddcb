Namespace ICAL
    ''' <summary>
    ''' The CAL layer's Sets, which CALFactory.Sets creates.
    ''' </summary>
    Public Interface Sets
    End Interface
End Namespace
