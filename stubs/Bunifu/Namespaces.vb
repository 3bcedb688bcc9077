' Stand-in for the Bunifu UI library: namespaces the program imports but takes nothing from.
' A namespace only exists in an assembly that holds a type in it, hence one empty marker each.
Namespace Bunifu.Framework.Lib
    Friend Class NamespaceMarker
    End Class
End Namespace

Namespace Bunifu.Framework.DataGrid
    Friend Class NamespaceMarker
    End Class
End Namespace
