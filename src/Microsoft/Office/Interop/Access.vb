' Declares an empty, member-less Access class under Microsoft.Office.Interop.
Namespace Global.Microsoft.Office.Interop
    Friend Class Access
    End Class
End Namespace
