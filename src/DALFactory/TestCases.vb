Namespace DALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IDAL.TestCases
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the DAL_TestCases key.
    ''' </remarks>
    Public Class TestCases
        Public Shared Function Create() As Telroro.Tests.IDAL.TestCases
            ' Renaming this key means renaming it in Tests.xml too; the configured class must
            ' implement IDAL.TestCases.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "DAL_TestCases")
        End Function
    End Class
End Namespace
