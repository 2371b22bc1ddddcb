Namespace CAL
    ''' <summary>
    ''' The class that Tests.xml names under the CAL_TestCases key.
    ''' </summary>
    Public Class TestCases
        Implements ICAL.TestCases
    End Class
End Namespace
