''' <summary>
''' Checks FindUnits first on an empty temporary folder and on a path that does not exist, where it
''' returns Nothing, and then on the same folder holding a copy of this test assembly. In that last
''' case the only result expected is the public Controller nested in BlindForceTests, the exported
''' non-abstract type that implements iThreadController.
''' </summary>
Public Class UnitManagerTests

    <Fact>
    Public Sub FindUnitsFindsTheImplementersAmongTheDllsOfAFolder()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim manager As New UnitManager
        Assert.Null(manager.FindUnits(folder, GetType(iThreadController)))
        Assert.Null(manager.FindUnits(IO.Path.Combine(folder, "missing"), GetType(iThreadController)))

        ' This test assembly, copied into the folder, stands for a plug-in.
        Dim testAssembly As String = GetType(UnitManagerTests).Assembly.Location
        IO.File.Copy(testAssembly, IO.Path.Combine(folder, IO.Path.GetFileName(testAssembly)))
        Dim units() As Type = manager.FindUnits(folder, GetType(iThreadController))
        Assert.Equal({GetType(BlindForceTests.Controller).FullName}, units.Select(Function(unit) unit.FullName))
    End Sub

End Class
