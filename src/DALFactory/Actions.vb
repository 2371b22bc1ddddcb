Namespace DALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IDAL.Actions
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the DAL_Actions key.
    ''' </remarks>
    Public Class Actions
        Public Shared Function Create() As Telroro.Tests.IDAL.Actions
            ' The class configured under DAL_Actions in Tests.xml must implement IDAL.Actions, or
            ' this return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "DAL_Actions")
        End Function
    End Class
End Namespace
