Imports System

Namespace WpfApplication2.Animations
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>  _
Partial Public Class WindowTransitions_ZoomIn
    Inherits System.Windows.Controls.UserControl
    Implements System.Windows.Markup.IComponentConnector
    
    Friend WithEvents display_area As System.Windows.Shapes.Rectangle
    
    Friend WithEvents photo As System.Windows.Controls.Canvas
    
    Friend WithEvents photo1 As System.Windows.Controls.Canvas
    
    Friend WithEvents photo_graphic1 As System.Windows.Controls.Canvas
    
    Friend WithEvents photo_outline As System.Windows.Controls.Canvas
    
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
        Dim resourceLocater As System.Uri = New System.Uri("/Torritix TP713 Gesture Demo;component/animations/screen/windowtransitions_zoomin.xaml", System.UriKind.Relative)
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
            Me.photo = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 3) Then
            Me.photo1 = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 4) Then
            Me.photo_graphic1 = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 5) Then
            Me.photo_outline = CType(target,System.Windows.Controls.Canvas)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
End Namespace
