Namespace DAL
    ''' <summary>
    ''' The class that Tests.xml names under the DAL_Actions key.
    ''' </summary>
    Public Class Actions
        Implements IDAL.Actions
    End Class
End Namespace
