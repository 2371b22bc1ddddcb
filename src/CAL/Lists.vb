Namespace CAL
    ''' <summary>
    ''' The class that Tests.xml names under the CAL_Lists key.
    ''' </summary>
    Public Class Lists
        Implements ICAL.Lists
    End Class
End Namespace
