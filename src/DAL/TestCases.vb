Namespace DAL
    ''' <summary>
    ''' The class that Tests.xml names under the DAL_TestCases key.
    ''' </summary>
    Public Class TestCases
        Implements IDAL.TestCases
    End Class
End Namespace
