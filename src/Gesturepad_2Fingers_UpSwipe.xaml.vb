Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Partial Public Class Gesturepad_2Fingers_UpSwipe

End Class
