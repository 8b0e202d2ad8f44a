Namespace WpfApplication2.Animations

Partial Public Class WindowTransitions_MaxWindows


End Class
End Namespace
