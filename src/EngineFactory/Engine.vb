Namespace EngineFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IEngine.Engine
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the Engine key.
    ''' </remarks>
    Public Class Engine
        Public Shared Function Create() As Telroro.Tests.IEngine.Engine
            ' The class configured under Engine in Tests.xml must implement IEngine.Engine, or
            ' this return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "Engine")
        End Function
    End Class
End Namespace
