' Stand-in for DevExpress (DevExpress.Utils.DefaultBoolean): only what the project's files use.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
End Namespace
