' Exposes the executing assembly's metadata through Info, which builds a new AssemblyInfo on every
' read.
Imports System.Reflection
Imports System.Windows
Partial Public Class Application
    Inherits System.Windows.Application

    Friend ReadOnly Property Info() As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Get
            Return New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(Assembly.GetExecutingAssembly)
        End Get
    End Property

End Class
