' Designer-generated partial report class that runs InitializeComponent when constructed and
' releases its component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RWBill4Quavivo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer 
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BPPILogo As DevExpress.XtraReports.UI.XRPictureBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose with a container present; a
        ' finalizer call (disposing False) skips them.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs after the container is released, whatever the path.
        MyBase.Dispose(disposing)
    End Sub

End Class
