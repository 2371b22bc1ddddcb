Namespace DALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IDAL.Sets
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the DAL_Sets key.
    ''' </remarks>
    Public Class Sets
        Public Shared Function Create() As Telroro.Tests.IDAL.Sets
            ' The class configured under DAL_Sets in Tests.xml must implement IDAL.Sets, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "DAL_Sets")
        End Function
    End Class
End Namespace
