' Stand-in for Janus.Windows.UI (Janus UI controls): only the two enums the program names.
Namespace Global.Janus.Windows.UI

    ''' <summary>A Boolean that can also defer to the owner's setting ([Default]).</summary>
    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum Office2007ColorScheme
        Black = 1
    End Enum

End Namespace
