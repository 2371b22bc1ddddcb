Namespace IBLL
    ''' <summary>
    ''' The BLL layer's Actions, which BLLFactory.Actions creates.
    ''' </summary>
    Public Interface Actions
    End Interface
End Namespace
