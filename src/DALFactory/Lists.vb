Namespace DALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IDAL.Lists
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the DAL_Lists key.
    ''' </remarks>
    Public Class Lists
        Public Shared Function Create() As Telroro.Tests.IDAL.Lists
            ' The class configured under DAL_Lists in Tests.xml must implement IDAL.Lists, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "DAL_Lists")
        End Function
    End Class
End Namespace
