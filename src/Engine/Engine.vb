Namespace Engine
    ''' <summary>
    ''' The class that Tests.xml names under the Engine key.
    ''' </summary>
    Public Class Engine
        Implements IEngine.Engine
    End Class
End Namespace
