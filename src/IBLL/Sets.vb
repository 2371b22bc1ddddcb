Namespace IBLL
    ''' <summary>
    ''' The BLL layer's Sets, which BLLFactory.Sets creates.
    ''' </summary>
    Public Interface Sets
    End Interface
End Namespace
