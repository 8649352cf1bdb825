Imports System.IO
Imports System.Reflection

Public Module PluginLoader


    ''' <summary>
    ''' Loads the plugin from the specified path and instantiates all objects
    ''' which implement <see cref="IPlugin"/>.
    ''' </summary>
    ''' <param name="path">The path with the plugins.</param>
    ''' <returns>A collection of <see cref="IPlugin"/> objects.</returns>
    Public Function LoadPlugins(ByVal path As String) As ICollection(Of IPlugin)
        ' Returns Nothing, not an empty collection, when the folder is missing, so callers must
        ' check for it.
        If Not Directory.Exists(path) Then
            Return Nothing
        End If

        ' Load assemblies into the current application domain.
        Dim dlls = Directory.GetFiles(path, "*.dll")
        Dim assemblies As ICollection(Of Assembly) = New List(Of Assembly)(dlls.Length)

        For Each assemblyPath In dlls
            ' GetAssemblyName throws for a DLL that is not a .NET assembly, which ends the whole
            ' load with no plugins returned.
            Dim loadedAssembly As Assembly = Assembly.Load(AssemblyName.GetAssemblyName(assemblyPath))
            assemblies.Add(loadedAssembly)
        Next
        Dim IPluginType As Type = GetType(IPlugin)
        Dim pluginTypes As ICollection(Of Type) = New List(Of Type)()

        For Each asm As Assembly In assemblies
            If asm IsNot Nothing Then
                ' GetTypes throws ReflectionTypeLoadException when a dependency of a type cannot
                ' be loaded.
                Dim types As Type() = asm.GetTypes()
                For Each type As Type In types
                    If type.IsInterface Or type.IsAbstract Then
                        Continue For
                    Else
                        ' Types are matched by interface full name, but the cast below still needs
                        ' the very same IPlugin type.
                        If type.GetInterface(IPluginType.FullName) IsNot Nothing Then
                            pluginTypes.Add(type)
                        End If
                    End If
                Next
            End If
        Next
        Dim plugins As ICollection(Of IPlugin) = New List(Of IPlugin)(pluginTypes.Count)
        For Each pluginType As Type In pluginTypes
            ' Each plugin type needs a public parameterless constructor.
            Dim plugin As IPlugin = CType(Activator.CreateInstance(pluginType), IPlugin)
            plugins.Add(plugin)
        Next

        Return plugins
    End Function
End Module
