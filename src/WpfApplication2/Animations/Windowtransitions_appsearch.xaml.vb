Imports Transitionals.Transitions
Imports Transitionals.Controls
Imports System.Windows
Imports System.Windows.Effects
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows.Threading

Namespace WpfApplication2.Animations
Public Partial Class WindowTransitions_AppSearch

End Class
End Namespace
