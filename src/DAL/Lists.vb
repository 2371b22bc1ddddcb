Namespace DAL
    ''' <summary>
    ''' The class that Tests.xml names under the DAL_Lists key.
    ''' </summary>
    Public Class Lists
        Implements IDAL.Lists
    End Class
End Namespace
