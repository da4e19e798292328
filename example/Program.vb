''' <summary>
''' Reports how resources resolve for the zh-CN culture, then saves and reloads the application
''' settings.
''' </summary>
Module Program
    Sub Main()
        My.Resources.Culture = New CultureInfo("zh-CN")
        Dim manager = My.Resources.ResourceManager
        ' With tryParents True, lookup falls back to parent cultures, so a set can be found
        ' without zh-CN resources.
        Dim found = manager.GetResourceSet(My.Resources.Culture, True, True) IsNot Nothing
        Console.WriteLine($"Resources: {manager.BaseName}, set found: {found}")
        Console.WriteLine($"Missing name returns nothing: {manager.GetString("Missing", My.Resources.Culture) Is Nothing}")
        My.Settings.Save()
        My.Settings.Reload()
        Console.WriteLine("Settings saved and reloaded")
    End Sub
End Module
