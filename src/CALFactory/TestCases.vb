Namespace CALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an ICAL.TestCases
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the CAL_TestCases key.
    ''' </remarks>
    Public Class TestCases
        Public Shared Function Create() As Telroro.Tests.ICAL.TestCases
            ' Renaming this key means renaming it in Tests.xml too; the configured class must
            ' implement ICAL.TestCases.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "CAL_TestCases")
        End Function
    End Class
End Namespace
