Namespace CALFactory
    ''' <summary>
    ''' A factory class for creating an instance of an ICAL.Lists
    ''' </summary>
    ''' <remarks>The class that will be created is specified in the Tests.xml file, under the CAL_Lists key.
    ''' </remarks>
    Public Class Lists
        Public Shared Function Create() As Telroro.Tests.ICAL.Lists
            ' The class configured under CAL_Lists in Tests.xml must implement ICAL.Lists, or this
            ' return cannot convert it.
            Return Telroro.Framework.Helpers.Common.Factories.ObjectFactory.CreateByKey("Tests.xml", "CAL_Lists")
        End Function
    End Class
End Namespace
