Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation


Namespace WpfApplication2.Animations
Partial Public Class Gesturepad_3Fingers_DownSwipe

End Class
End Namespace
