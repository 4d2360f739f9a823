<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MivoRoXtra1
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The debugger steps over members marked DebuggerNonUserCode. InitializeComponent should stay
    ''' the first call, so anything added to this constructor runs against the designer-built
    ''' layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is false when called from a finalizer, where managed objects may
        ' already be gone, so components is released only on an explicit Dispose. The Nothing
        ' check covers the case where no designer component needed a container.
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        ' The base report must be disposed on both paths, after components, so its own bands and
        ' controls are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

End Class
