Namespace IDAL
    ''' <summary>
    ''' The DAL layer's TestCases, which DALFactory.TestCases creates.
    ''' </summary>
    Public Interface TestCases
    End Interface
End Namespace
