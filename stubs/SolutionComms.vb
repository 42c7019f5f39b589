' Stand-in for the SolutionComms library of the larger program, which is not part of this
' project. Main declares fields of these two types and calls none of their members, so they
' are empty classes that only let the project build.
Namespace Global.SolutionComms

    Public Class CloudClient
    End Class

    Public Class CloudSettings
    End Class
End Namespace
