' Stand-in for Bunifu.UI.WinForms, which NuGet does not serve here: its label is a plain WinForms Label.
Namespace Bunifu.UI.WinForms
    Public Class BunifuLabel
        Inherits Label
    End Class
End Namespace
