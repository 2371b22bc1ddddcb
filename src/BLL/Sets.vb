Namespace BLL
    ''' <summary>
    ''' The class that Tests.xml names under the BLL_Sets key.
    ''' </summary>
    Public Class Sets
        Implements IBLL.Sets
    End Class
End Namespace
