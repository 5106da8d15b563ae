Imports Microsoft.Win32

Module RegModule
    Public Sub Main()
        ' Define the registry key path and value name
        Dim registryKeyPath As String = "HKEY_CURRENT_USER\Software\YourSoftwareName"
        Dim registryValueName As String = "YourValueName"

        ' Read the value from the registry
        Dim registryValue As Object = Registry.GetValue(registryKeyPath, registryValueName, Nothing)

        ' With Nothing as the default, a missing key and a missing value both land in the Else
        ' branch.
        If registryValue IsNot Nothing Then
            Console.WriteLine($"The value of {registryValueName} is: {registryValue.ToString()}")
        Else
            Console.WriteLine($"The value {registryValueName} does not exist.")
        End If

        ' Waits for Enter so the output stays visible.
        Console.ReadLine()
    End Sub
End Module
