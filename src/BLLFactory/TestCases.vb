Namespace BLLFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IBLL.TestCases
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the BLL_TestCases key.
    ''' </remarks>
    Public Class TestCases
        Public Shared Function Create() As Telroro.Tests.IBLL.TestCases
            ' Renaming this key means renaming it in Tests.xml too; the configured class must
            ' implement IBLL.TestCases.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "BLL_TestCases")
        End Function
    End Class
End Namespace
