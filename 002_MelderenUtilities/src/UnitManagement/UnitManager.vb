Namespace UnitManagement

    ''' <summary>
    ''' Finds units (plug-in types) in the .dll files of a folder.
    ''' </summary>
    Public Class UnitManager

        ''' <summary>
        ''' Loads each .dll file in the folder and returns its public, non-abstract types that
        ''' unitType is assignable from; Nothing when the folder holds none or does not exist.
        ''' </summary>
        Public Function FindUnits(ByVal folderPath As String, ByVal unitType As Type) As Type()
            If Not IO.Directory.Exists(folderPath) Then Return Nothing
            Dim units As New List(Of Type)
            For Each file As String In IO.Directory.GetFiles(folderPath, "*.dll")
                For Each t As Type In Reflection.Assembly.LoadFrom(file).GetExportedTypes()
                    If Not t.IsAbstract AndAlso unitType.IsAssignableFrom(t) Then units.Add(t)
                Next
            Next
            If units.Count = 0 Then Return Nothing
            Return units.ToArray()
        End Function

    End Class

End Namespace
