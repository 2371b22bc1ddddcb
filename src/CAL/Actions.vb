Namespace CAL
    ''' <summary>
    ''' The class that Tests.xml names under the CAL_Actions key.
    ''' </summary>
    Public Class Actions
        Implements ICAL.Actions
    End Class
End Namespace
