Namespace IBLL
    ''' <summary>
    ''' The BLL layer's TestCases, which BLLFactory.TestCases creates.
    ''' </summary>
    Public Interface TestCases
    End Interface
End Namespace
