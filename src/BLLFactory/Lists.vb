Namespace BLLFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IBLL.Lists
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the BLL_Lists key.
    ''' </remarks>
    Public Class Lists
        Public Shared Function Create() As Telroro.Tests.IBLL.Lists
            ' The class configured under BLL_Lists in Tests.xml must implement IBLL.Lists, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "BLL_Lists")
        End Function
    End Class
End Namespace
