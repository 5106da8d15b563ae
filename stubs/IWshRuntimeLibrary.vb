' Stands in for the COM library "Windows Script Host Object Model" (IWshRuntimeLibrary), which an
' SDK build cannot reference. CalteLor uses it only to make desktop shortcuts: WshShell.CreateShortcut
' gives a shortcut for a path, and Save writes it there as a text file (desktop-entry form) holding
' the target, arguments, working folder, description and icon, instead of a binary Windows .lnk.
Namespace Global.IWshRuntimeLibrary
    Public Class WshShell
        Public Function CreateShortcut(PathLink As String) As IWshShortcut
            Return New IWshShortcut With {.FullName = PathLink}
        End Function
    End Class

    Public Class IWshShortcut
        Public FullName, TargetPath, Arguments, WorkingDirectory, Description, IconLocation As String

        Public Sub Save()
            IO.File.WriteAllText(FullName, "[Desktop Entry]" & vbLf & "Type=Application" & vbLf &
                                 "Name=" & IO.Path.GetFileNameWithoutExtension(FullName.Replace("\", "/")) & vbLf &
                                 "Comment=" & Description & vbLf &
                                 "Exec=""" & TargetPath & """ " & Arguments & vbLf &
                                 "Path=" & WorkingDirectory & vbLf &
                                 "Icon=" & IconLocation & vbLf)
        End Sub
    End Class
End Namespace
