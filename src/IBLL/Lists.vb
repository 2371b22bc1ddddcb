Namespace IBLL
    ''' <summary>
    ''' The BLL layer's Lists, which BLLFactory.Lists creates.
    ''' </summary>
    Public Interface Lists
    End Interface
End Namespace
