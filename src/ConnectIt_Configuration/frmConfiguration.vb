' Holds the configuration form's private state: two separate Settings fields, a Sage 200 Functions
' helper, and two separator constants, one a three-character string and one a single pipe
' character.
Imports System.ComponentModel
Imports hit.[Shared].General
Imports hit.Sage200


Namespace ConnectIt_Configuration
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer


    Private Const pcArrayKeyNameSep As String = " - "
    Private Const pcstrSplitCharacter As Char = "|"c
    Private pobjConfigMain As Settings
    Private pobjConfigDoc As Settings
    Private pobjSage As hit.Sage200.Functions
End Class

End Namespace
