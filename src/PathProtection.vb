' ProtectPath: when False (the default), GameList shows its save-path, run-file and link boxes
' read-only, so those paths are set through the browse buttons only; True lets them be typed in.
Public Module PathProtection
    Public ProtectPath As Boolean = False
End Module
