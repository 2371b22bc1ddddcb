Namespace BLL
    ''' <summary>
    ''' The class that Tests.xml names under the BLL_Actions key.
    ''' </summary>
    Public Class Actions
        Implements IBLL.Actions
    End Class
End Namespace
