Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations
Partial Public Class Gesturepad_2Fingers_Scroll
End Class
End Namespace
