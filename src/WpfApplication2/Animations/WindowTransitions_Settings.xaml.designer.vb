Imports System

Namespace WpfApplication2.Animations
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>  _
Partial Public Class WindowTransitions_Settings
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector
    
    Friend WithEvents display_area As System.Windows.Shapes.Rectangle
    
    Friend WithEvents Canvas As System.Windows.Controls.Canvas
    
    Friend WithEvents bg As System.Windows.Controls.Canvas
    
    Friend WithEvents search As System.Windows.Controls.Canvas
    
    Friend WithEvents wireless As System.Windows.Controls.Canvas
    
    Friend WithEvents volume As System.Windows.Controls.Canvas
    
    Friend WithEvents brightness As System.Windows.Controls.Canvas
    
    Friend WithEvents Layer_1 As System.Windows.Controls.Canvas
    
    Friend WithEvents notifications As System.Windows.Controls.Canvas
    
    Friend WithEvents power As System.Windows.Controls.Canvas
    
    Friend WithEvents power_layer As System.Windows.Controls.Canvas
    
    Friend WithEvents keyboard As System.Windows.Controls.Canvas
    
    Private _contentLoaded As Boolean
    
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Dim resourceLocater As System.Uri = New System.Uri("/Torritix TP713 Gesture Demo;component/animations/screen/windowtransitions_settings.xaml", System.UriKind.Relative)
        System.Windows.Application.LoadComponent(Me, resourceLocater)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Maintainability", "CA1502:AvoidExcessiveComplexity"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1800:DoNotCastUnnecessarily")>  _
    Public Sub Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me.display_area = CType(target,System.Windows.Shapes.Rectangle)
            Return
        End If
        If (connectionId = 2) Then
            Me.Canvas = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 3) Then
            Me.bg = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 4) Then
            Me.search = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 5) Then
            Me.wireless = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 6) Then
            Me.volume = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 7) Then
            Me.brightness = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 8) Then
            Me.Layer_1 = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 9) Then
            Me.notifications = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 10) Then
            Me.power = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 11) Then
            Me.power_layer = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 12) Then
            Me.keyboard = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
End Namespace
