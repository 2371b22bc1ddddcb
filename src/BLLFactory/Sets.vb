Namespace BLLFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IBLL.Sets
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the BLL_Sets key.
    ''' </remarks>
    Public Class Sets
        Public Shared Function Create() As Telroro.Tests.IBLL.Sets
            ' The class configured under BLL_Sets in Tests.xml must implement IBLL.Sets, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "BLL_Sets")
        End Function
    End Class
End Namespace
