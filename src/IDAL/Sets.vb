Namespace IDAL
    ''' <summary>
    ''' The DAL layer's Sets, which DALFactory.Sets creates.
    ''' </summary>
    Public Interface Sets
    End Interface
End Namespace
