' A stand-in for the maker's Telroro.Framework library, which cannot be had: it holds only the
' member that Telroro.Tests calls, written from its callers.
Namespace Helpers.Common.Factories
    ''' <summary>
    ''' Creates the class that an XML settings file names under a key.
    ''' </summary>
    Public Class ObjectFactory
        ''' <summary>
        ''' Loads fileName from the application's base directory, finds its &lt;add key="..." value="..." /&gt;
        ''' entry for key and returns a new instance of the class that the value names by its
        ''' assembly-qualified name.
        ''' </summary>
        Public Shared Function CreateByKey(fileName As String, key As String) As Object
            Dim entry = XDocument.Load(IO.Path.Combine(AppContext.BaseDirectory, fileName)).Root.Elements("add").
                FirstOrDefault(Function(e) CStr(e.Attribute("key")) = key)
            If entry Is Nothing Then Throw New KeyNotFoundException($"The key {key} is not in {fileName}.")
            Return Activator.CreateInstance(Type.GetType(CStr(entry.Attribute("value")), True))
        End Function
    End Class
End Namespace
