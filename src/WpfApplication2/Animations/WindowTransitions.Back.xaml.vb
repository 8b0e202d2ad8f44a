Imports System.Windows.Controls


Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_Back
    Inherits UserControl


End Class
End Namespace
