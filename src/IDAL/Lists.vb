Namespace IDAL
    ''' <summary>
    ''' The DAL layer's Lists, which DALFactory.Lists creates.
    ''' </summary>
    Public Interface Lists
    End Interface
End Namespace
