Namespace BLL
    ''' <summary>
    ''' The class that Tests.xml names under the BLL_Lists key.
    ''' </summary>
    Public Class Lists
        Implements IBLL.Lists
    End Class
End Namespace
