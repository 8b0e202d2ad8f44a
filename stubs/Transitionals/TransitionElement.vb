' Stand-in for Transitionals.Controls.TransitionElement from the Transitionals library, which no
' registry here serves. It holds and shows the Content that the XAML or the code gives it; no
' caller sets a transition, so a new Content simply replaces the old one.
Namespace Transitionals.Controls

    Public Class TransitionElement
        Inherits System.Windows.Controls.ContentControl
    End Class

End Namespace
