' Declares the disposal logic, event-bound controls, layout constants and rule state for a
' designer-generated Windows Forms dialog. Dispose releases the designer's component container
' only when called with disposing set to True, then always passes control to the base Form. The
' controls are declared WithEvents so handler methods can bind to their events through Handles
' clauses.
Imports hit.ConnectIT
Imports hit.Shared


Namespace ConnectIt_Configuration
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRuleWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing test keeps managed components from being touched during finalization, and
        ' the Nothing test covers a form whose designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, so the form's own handle and child controls are
        ' released whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnErrorLevel As System.Windows.Forms.Button
    Friend WithEvents btnValidationLevel As System.Windows.Forms.Button
    Friend WithEvents btnDocStatus As System.Windows.Forms.Button
    Friend WithEvents btnDocType As System.Windows.Forms.Button
    Friend WithEvents btnHeadUserFieldHelp As System.Windows.Forms.Button
    Friend WithEvents btnHeadFieldTypeHelp As System.Windows.Forms.Button
    Friend WithEvents btnHeaderFieldHelp As System.Windows.Forms.Button
    Friend WithEvents btnItemUserFieldHelp As System.Windows.Forms.Button
    Friend WithEvents btnItemLineHelp As System.Windows.Forms.Button
    Friend WithEvents btnItemFieldTypeHelp As System.Windows.Forms.Button
    Friend WithEvents btnItemFieldHelp As System.Windows.Forms.Button
    Friend WithEvents btnMacroHelp As System.Windows.Forms.Button
    Friend WithEvents btnCaseSensitiveHelp As System.Windows.Forms.Button
    Friend WithEvents btnArgMacroHelp As System.Windows.Forms.Button
    Friend WithEvents btnArgHelp As System.Windows.Forms.Button
    Friend WithEvents btnAppend As System.Windows.Forms.Button
    Friend WithEvents btnCustomerErrorMessagesHelp As System.Windows.Forms.Button
    Friend WithEvents chkCustomerErrorsHeader As System.Windows.Forms.CheckBox
    Friend WithEvents btnCustomerErrorMessagesHelpItem As System.Windows.Forms.Button
    Friend WithEvents chkCustomerErrorsItem As System.Windows.Forms.CheckBox
    Friend WithEvents txtAppend As System.Windows.Forms.TextBox
    Friend WithEvents lblAppend As System.Windows.Forms.Label
    Friend WithEvents cboAndDocField As System.Windows.Forms.ComboBox
    Friend WithEvents lblAndDocField As System.Windows.Forms.Label
    Friend WithEvents cboAndMacro As System.Windows.Forms.ComboBox
    Friend WithEvents txtAndValue As System.Windows.Forms.TextBox
    Friend WithEvents lblSummaryAndDocField As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

#Region "Constants"
    ''' <summary>
    ''' Pixel coordinates, 10 from the left and 80 from the top, named for placing panels on the
    ''' form.
    ''' </summary>
    Private Const pcintPanelLeft As Integer = 10
    Private Const pcintPanelTop As Integer = 80
    ''' <summary>
    ''' A single pipe character kept as a constant separator string.
    ''' </summary>
    Private Const pcstrSeparator As String = "|"
#End Region

#Region "Private Variables"
    Private pdrRule As DataRow 'containing the rule to modify
    Private pblnDocItem As Boolean 'whether it is a doc-level or item-level rule
    ''' <summary>
    ''' Like any Boolean field, it starts as False until it is assigned.
    ''' </summary>
    Private pblnArgument As Boolean
#End Region

End Class
End Namespace
