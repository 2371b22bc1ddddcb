Namespace ICAL
    ''' <summary>
    ''' The CAL layer's TestCases, which CALFactory.TestCases creates.
    ''' </summary>
    Public Interface TestCases
    End Interface
End Namespace
