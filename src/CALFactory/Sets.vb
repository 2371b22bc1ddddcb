Namespace CALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an ICAL.Sets
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the CAL_Sets key.
    ''' </remarks>
    Public Class Sets
        Public Shared Function Create() As Telroro.Tests.ICAL.Sets
            ' The class configured under CAL_Sets in Tests.xml must implement ICAL.Sets, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "CAL_Sets")
        End Function
    End Class
End Namespace
