' Stand-in for the maker's header panel control library, which no registry serves:
' a plain UserControl, since the form uses only what Control has.
Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
