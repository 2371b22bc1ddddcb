''' <summary>
''' Checks that each layer's factories create, as a caller would, the classes that Tests.xml names.
''' </summary>
Public Class FactoryTests
    ''' <summary>
    ''' Each Fact covers one layer, so a failure shows which layer's factories went wrong. Within a
    ''' Fact, the first failing assertion stops the rest from running.
    ''' </summary>
    <Fact>
    Public Sub BLLFactoriesCreateTheConfiguredClasses()
        ' Assert.IsType passes only on this exact class. A subclass, or any other class that
        ' implements IBLL.Actions, would fail here.
        Assert.IsType(Of BLL.Actions)(BLLFactory.Actions.Create())
        Assert.IsType(Of BLL.Lists)(BLLFactory.Lists.Create())
        Assert.IsType(Of BLL.Sets)(BLLFactory.Sets.Create())
        Assert.IsType(Of BLL.TestCases)(BLLFactory.TestCases.Create())
    End Sub

    <Fact>
    Public Sub CALFactoriesCreateTheConfiguredClasses()
        Assert.IsType(Of CAL.Actions)(CALFactory.Actions.Create())
        Assert.IsType(Of CAL.Lists)(CALFactory.Lists.Create())
        Assert.IsType(Of CAL.Sets)(CALFactory.Sets.Create())
        Assert.IsType(Of CAL.TestCases)(CALFactory.TestCases.Create())
    End Sub

    <Fact>
    Public Sub DALFactoriesCreateTheConfiguredClasses()
        Assert.IsType(Of DAL.Actions)(DALFactory.Actions.Create())
        Assert.IsType(Of DAL.Lists)(DALFactory.Lists.Create())
        Assert.IsType(Of DAL.Sets)(DALFactory.Sets.Create())
        Assert.IsType(Of DAL.TestCases)(DALFactory.TestCases.Create())
    End Sub

    <Fact>
    Public Sub EngineFactoryCreatesTheConfiguredClass()
        ' Engine.Engine names the class in the Engine namespace, not the IEngine.Engine interface
        ' that it implements.
        Assert.IsType(Of Engine.Engine)(EngineFactory.Engine.Create())
    End Sub
End Class
