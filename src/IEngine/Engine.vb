Namespace IEngine
    ''' <summary>
    ''' The test engine, which EngineFactory.Engine creates.
    ''' </summary>
    Public Interface Engine
    End Interface
End Namespace
