Namespace CAL
    ''' <summary>
    ''' The class that Tests.xml names under the CAL_Sets key.
    ''' </summary>
    Public Class Sets
        Implements ICAL.Sets
    End Class
End Namespace
