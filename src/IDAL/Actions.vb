Namespace IDAL
    ''' <summary>
    ''' The DAL layer's Actions, which DALFactory.Actions creates.
    ''' </summary>
    Public Interface Actions
    End Interface
End Namespace
