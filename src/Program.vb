''' <summary>
''' Writes twelve application settings to standard output, one name=value line each, in a fixed
''' order.
''' </summary>
Module Program
    Sub Main()
        ' Each value is read through My.Settings, so a setting missing from the loaded config file
        ' prints its built-in default, as the tests check with EmailHost.
        With My.Settings
            Console.WriteLine("TDAdminUser=" & .TDAdminUser)
            Console.WriteLine("TDAdminPassword=" & .TDAdminPassword)
            Console.WriteLine("QCTemplateGroups=" & .QCTemplateGroups)
            Console.WriteLine("QCDefaultGroups=" & .QCDefaultGroups)
            Console.WriteLine("QCFarm=" & .QCFarm)
            Console.WriteLine("SaveLogsTo=" & .SaveLogsTo)
            Console.WriteLine("ProjectUsersWithGroup=" & .ProjectUsersWithGroup)
            Console.WriteLine("ManagedTemplates=" & .ManagedTemplates)
            Console.WriteLine("EmailFrom=" & .EmailFrom)
            Console.WriteLine("EmailTo=" & .EmailTo)
            Console.WriteLine("EmailActivated=" & .EmailActivated)
            Console.WriteLine("EmailHost=" & .EmailHost)
        End With
    End Sub
End Module
