''' <summary>
''' Prints the runtime type name of Settings.Default, its IsSynchronized flag, and whether reading
''' Default twice yields one instance.
''' </summary>
Module Example
    Sub Main()
        Dim settings = IntegratedTestEnvironment.Settings.Default
        Console.WriteLine($"{settings.GetType().FullName}: synchronized {settings.IsSynchronized}, same object {settings Is IntegratedTestEnvironment.Settings.Default}")
    End Sub
End Module
