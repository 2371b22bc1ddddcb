''' <summary>
''' Calls each of the 13 factories' Create() and prints the Tests.xml key and the class that it got.
''' </summary>
Module Program
    Sub Main()
        Show("BLL_Actions", BLLFactory.Actions.Create())
        Show("BLL_Lists", BLLFactory.Lists.Create())
        Show("BLL_Sets", BLLFactory.Sets.Create())
        Show("BLL_TestCases", BLLFactory.TestCases.Create())
        Show("CAL_Actions", CALFactory.Actions.Create())
        Show("CAL_Lists", CALFactory.Lists.Create())
        Show("CAL_Sets", CALFactory.Sets.Create())
        Show("CAL_TestCases", CALFactory.TestCases.Create())
        Show("DAL_Actions", DALFactory.Actions.Create())
        Show("DAL_Lists", DALFactory.Lists.Create())
        Show("DAL_Sets", DALFactory.Sets.Create())
        Show("DAL_TestCases", DALFactory.TestCases.Create())
        Show("Engine", EngineFactory.Engine.Create())
    End Sub

    Private Sub Show(key As String, created As Object)
        Console.WriteLine($"{key}: {created.GetType().FullName}")
    End Sub
End Module
