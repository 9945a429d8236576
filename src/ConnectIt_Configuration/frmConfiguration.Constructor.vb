' Sets up the configuration form: the constructor builds the designer controls, and Dispose frees
' the designer's component container before the base form's own cleanup.
Imports hit.Shared.General

Namespace ConnectIt_Configuration
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private pblnDisplayGridError As Boolean = True
    Private pobjUM As UserMessaging = New UserMessaging
    Private pobjFunc As Functions = New Functions

    Private pblnTaxLoaded As Boolean = False
    Private pblnConfigLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is freed only on an explicit Dispose, not during finalization, and only if
        ' the designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
