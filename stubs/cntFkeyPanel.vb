' Stand-in for the maker's function-key panel control library, which no registry serves:
' a plain UserControl, since the form uses only what Control has.
Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
