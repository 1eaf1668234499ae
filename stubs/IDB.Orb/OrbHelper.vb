' Stand-in for the ORB library IDB.Orb (not the real product): OrbHelper and OrbHelper.Misc are
' named only by Imports in src/ClntOrbHelper.vb; src calls none of their members.

Public NotInheritable Class OrbHelper
    Private Sub New()
    End Sub

    Public NotInheritable Class Misc
        Private Sub New()
        End Sub
    End Class
End Class
