Namespace BLLFactory
    ''' <summary>
    ''' A factory class for creating an instance of an IBLL.Actions
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the BLL_Actions key.
    ''' </remarks>
    Public Class Actions
        Public Shared Function Create() As Telroro.Tests.IBLL.Actions
            ' The class configured under BLL_Actions in Tests.xml must implement IBLL.Actions, or
            ' this return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "BLL_Actions")
        End Function
    End Class
End Namespace
