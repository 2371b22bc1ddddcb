Namespace CALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an ICAL.Actions
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the CAL_Actions key.
    ''' </remarks>
    Public Class Actions
        Public Shared Function Create() As Telroro.Tests.ICAL.Actions
            ' The class configured under CAL_Actions in Tests.xml must implement ICAL.Actions, or
            ' this return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "CAL_Actions")
        End Function
    End Class
End Namespace
