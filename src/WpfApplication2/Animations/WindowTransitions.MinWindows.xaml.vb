Namespace WpfApplication2.Animations

Partial Public Class WindowTransitions_MinWindows


End Class
End Namespace
