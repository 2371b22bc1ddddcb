Namespace DAL
    ''' <summary>
    ''' The class that Tests.xml names under the DAL_Sets key.
    ''' </summary>
    Public Class Sets
        Implements IDAL.Sets
    End Class
End Namespace
