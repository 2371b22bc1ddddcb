Namespace BLL
    ''' <summary>
    ''' The class that Tests.xml names under the BLL_TestCases key.
    ''' </summary>
    Public Class TestCases
        Implements IBLL.TestCases
    End Class
End Namespace
