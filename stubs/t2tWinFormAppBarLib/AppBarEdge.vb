' Stand-in for the t2tWinFormAppBarLib library, which is not available here: the AppBarEdge values
' that My.Settings.appBarEdge holds.
Namespace tip2tail.WinFormAppBarLib

    Public Enum AppBarEdge
        Left
        Top
        Right
        Bottom
        Float
    End Enum

End Namespace
