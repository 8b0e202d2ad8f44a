Namespace WpfApplication2.Animations

Partial Public Class WindowTransitions_LockComputer



End Class
End Namespace
