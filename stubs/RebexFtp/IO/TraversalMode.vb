' Stand-in for Rebex's Rebex.IO.TraversalMode (not Rebex code): how Ftp.Delete treats a path.
Namespace Global.Rebex.IO

    Public Enum TraversalMode
        NonRecursive
    End Enum

End Namespace
