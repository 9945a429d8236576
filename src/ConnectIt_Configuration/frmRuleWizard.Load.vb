' Loads the rule wizard in two stages while a splash form is shown. First it reads ui.xml into a
' DataSet and binds each combo box to one of its named tables with a default selection. Then, in
' edit mode only, it fills the controls from the rule row given to the constructor, splitting
' composite fields on pcstrSeparator. Saved status values missing from the lookup tables are added
' as rows so they can still be selected. A failure in either stage is rethrown with context to an
' outer handler, which closes the splash, shows frmConfiguration, reports a fatal message and
' closes the wizard.
Option Explicit On
Imports hit.Shared
Namespace ConnectIt_Configuration
Partial Public Class frmRuleWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReadXml fails if this file is missing or unreadable, and the load then ends through the
    ''' outer error handler.
    ''' </summary>
    Dim pstrUiXmlFilePath As String = My.Application.Info.DirectoryPath & "\ui.xml"
    ''' <summary>
    ''' Holds the lookup tables that the combos bind to, so rows added to a table later in edit mode
    ''' appear in the bound combo.
    ''' </summary>
    Dim pdsUiValues As New DataSet
    ''' <summary>
    ''' Set only by the constructor; it decides whether Load fills the controls from pdrRule or
    ''' keeps the defaults.
    ''' </summary>
    Dim pblnEditMode As Boolean = False
    Dim pblnShowCloseMsg As Boolean = False
    ''' <summary>
    ''' Becomes True only after both loading stages finish without an exception, and stays False
    ''' when the load fails.
    ''' </summary>
    Dim pblnFormLoaded As Boolean = False
    Private pobjUM As New Response.UserMessaging
    ''' <summary>
    ''' InitializeComponent must run before anything else so the controls exist. The edit flag and
    ''' rule row are only stored here, and nothing is read from the row until the Load handler runs.
    ''' </summary>
    Public Sub New(ByRef drRule As DataRow, ByRef blnEdit As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        pblnEditMode = blnEdit
        pdrRule = drRule
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub frmRuleWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts as Nothing so the outer Catch can tell whether the splash was created before
        ' closing it.
        Dim objSplash As Splash = Nothing
        Try
            objSplash = New Splash
            objSplash.Show()
            ' Update paints the splash now, because the loading below runs on the UI thread before
            ' any message pump cycle.
            objSplash.Update()
            Try
                'load the XML of valid values
                pdsUiValues.ReadXml(pstrUiXmlFilePath)
                'bind all the combo boxes to the appropriate sections of XML

                'Headers
                cboDocType1.DataSource = pdsUiValues.Tables("DocType")
                ' Each combo follows the same pattern: bind to a table, show the Name column,
                ' return the Value column, then pick a default row. If a table name is not in the
                ' XML, Tables returns Nothing and the combo gets no list.
                cboDocType1.DisplayMember = "Name"
                cboDocType1.ValueMember = "Value"
                ' Index 0 needs at least one row in the bound table; otherwise setting it throws
                ' and the whole load is abandoned.
                cboDocType1.SelectedIndex = 0
                cboDocType2.DataSource = pdsUiValues.Tables("DocType2")
                cboDocType2.DisplayMember = "Name"
                cboDocType2.ValueMember = "Value"
                cboDocType2.SelectedIndex = 0
                cboDocType3.DataSource = pdsUiValues.Tables("DocType3")
                cboDocType3.DisplayMember = "Name"
                cboDocType3.ValueMember = "Value"
                cboDocType3.SelectedIndex = 0
                cboDocStatus1.DataSource = pdsUiValues.Tables("DocStatus")
                cboDocStatus1.DisplayMember = "Name"
                cboDocStatus1.ValueMember = "Value"
                cboDocStatus1.SelectedIndex = 0
                cboDocStatus2.DataSource = pdsUiValues.Tables("DocStatus2")
                cboDocStatus2.DisplayMember = "Name"
                cboDocStatus2.ValueMember = "Value"
                cboDocStatus2.SelectedIndex = 0
                cboDocStatus3.DataSource = pdsUiValues.Tables("DocStatus3")
                cboDocStatus3.DisplayMember = "Name"
                cboDocStatus3.ValueMember = "Value"
                cboDocStatus3.SelectedIndex = 0
                '***
                cboAndDocField.DataSource = pdsUiValues.Tables("QWHeadersAnd")
                cboAndDocField.DisplayMember = "Name"
                cboAndDocField.ValueMember = "Value"
                cboAndDocField.SelectedIndex = 0

                cboAndMacro.DataSource = pdsUiValues.Tables("MacroDocHeaderAnd")
                cboAndMacro.DisplayMember = "Name"
                cboAndMacro.ValueMember = "Value"
                ' Index -1 leaves the macro combo with no selection instead of defaulting to the
                ' first macro.
                cboAndMacro.SelectedIndex = -1
                '***
                cboValidationLevel.DataSource = pdsUiValues.Tables("Validation")
                cboValidationLevel.DisplayMember = "Name"
                cboValidationLevel.ValueMember = "Value"
                cboValidationLevel.SelectedIndex = 0
                cboErrorLevel.DataSource = pdsUiValues.Tables("Error")
                cboErrorLevel.DisplayMember = "Name"
                cboErrorLevel.ValueMember = "Value"
                cboErrorLevel.SelectedIndex = 0
                cboEvent.DataSource = pdsUiValues.Tables("Event")
                cboEvent.DisplayMember = "Name"
                cboEvent.ValueMember = "Value"
                ' The default event is the sixteenth row, so the Event table must have at least 16
                ' rows or this line throws.
                cboEvent.SelectedIndex = 15
                cboQWFieldHeader.DataSource = pdsUiValues.Tables("QWHeaders")
                cboQWFieldHeader.DisplayMember = "Name"
                cboQWFieldHeader.ValueMember = "Value"
                cboQWFieldHeader.SelectedIndex = 0
                'Details
                cboQWFieldItem.DataSource = pdsUiValues.Tables("QWItems")
                cboQWFieldItem.DisplayMember = "Name"
                cboQWFieldItem.ValueMember = "Value"
                cboQWFieldItem.SelectedIndex = 0
                cboFieldTypeHeader.DataSource = pdsUiValues.Tables("FieldType")
                cboFieldTypeHeader.DisplayMember = "Name"
                cboFieldTypeHeader.ValueMember = "Value"
                cboFieldTypeHeader.SelectedIndex = 0
                ' Both field-type combos are bound to the same table on this form, so they share
                ' one binding position through the form's BindingContext.
                cboFieldTypeItem.DataSource = pdsUiValues.Tables("FieldType")
                cboFieldTypeItem.DisplayMember = "Name"
                cboFieldTypeItem.ValueMember = "Value"
                cboFieldTypeItem.SelectedIndex = 0
                cboItemLine.DataSource = pdsUiValues.Tables("ItemLine")
                cboItemLine.DisplayMember = "Name"
                cboItemLine.ValueMember = "Value"
                cboItemLine.SelectedIndex = 0

                'Macros
                cboMacro.DataSource = pdsUiValues.Tables("MacroDocHeader")
                cboMacro.DisplayMember = "Name"
                cboMacro.ValueMember = "Value"
                cboMacro.SelectedIndex = 0


                ' This list is swapped for the Boolean table in edit mode when the saved macro is
                ' "13".
                cboArgumentMacro.DataSource = pdsUiValues.Tables("ArgMacro")
                cboArgumentMacro.DisplayMember = "Name"
                cboArgumentMacro.ValueMember = "Value"
                cboArgumentMacro.SelectedIndex = 0

            Catch ex As Exception
                ' Adds context to the message; the outer Catch shows it and closes the form.
                Throw New Exception("An error loading the ConnectIt-Workflow Rule Wizard." & vbCrLf & ex.Message)
            End Try
            Try
                ' New rules skip this block and keep the defaults chosen above.
                If pblnEditMode Then
                    Dim strSplit() As String


                    ' Converting a DBNull column to String throws, which is reported through the
                    ' wrapping Catch below.
                    txtName.Text = CType(pdrRule.Item("Name"), String)
                    'Setup Headers
                    strSplit = Split(CType(pdrRule("DocumentType"), String), pcstrSeparator)
                    ' Document types are selected without first checking the lookup table. For
                    ' example, "X", the separator and "Y" gives upper bound 1: X and Y are
                    ' selected and both later combos are enabled. A single "X" gives upper bound 0
                    ' and only enables the second combo.
                    If strSplit.GetUpperBound(0) >= 1 Then
                        cboDocType1.SelectedValue = strSplit(0)
                        cboDocType2.SelectedValue = strSplit(1)
                        cboDocType2.Enabled = True
                        cboDocType3.Enabled = True
                    Else
                        cboDocType1.SelectedValue = strSplit(0)
                        cboDocType2.Enabled = True
                    End If
                    If strSplit.GetUpperBound(0) >= 2 Then
                        cboDocType3.SelectedValue = strSplit(2)
                    End If
                    ' Unlike document types, each status part is checked against its table first,
                    ' and unknown values are added so the saved text can still be selected.
                    strSplit = Split(CType(pdrRule("DocumentStatus"), String), pcstrSeparator)
                    If strSplit.GetUpperBound(0) >= 1 Then
                        ' Doubling single quotes keeps the DataTable.Select filter a valid string
                        ' literal; O'Neil becomes 'O''Neil'.
                        If pdsUiValues.Tables("DocStatus").Select("Value = '" & strSplit(0).Replace("'", "''") & "'").Length > 0 Then
                            cboDocStatus1.SelectedValue = strSplit(0)
                            cboDocStatus2.Enabled = True
                        Else
                            Dim drA As DataRow
                            ' The new row uses the saved text as both Name and Value. It exists
                            ' only in this in-memory DataSet, because ui.xml is not written back
                            ' here.
                            drA = pdsUiValues.Tables("DocStatus").NewRow
                            drA("Name") = strSplit(0)
                            drA("Value") = strSplit(0)
                            pdsUiValues.Tables("DocStatus").Rows.Add(drA)
                            cboDocStatus1.SelectedValue = strSplit(0)
                            cboDocStatus2.Enabled = True
                        End If


                        ' Same lookup-or-add step for the second part, against DocStatus2.
                        If pdsUiValues.Tables("DocStatus2").Select("Value = '" & strSplit(1).Replace("'", "''") & "'").Length > 0 Then
                            cboDocStatus2.SelectedValue = strSplit(1)
                            cboDocStatus3.Enabled = True
                        Else
                            Dim drA As DataRow
                            drA = pdsUiValues.Tables("DocStatus2").NewRow
                            drA("Name") = strSplit(1)
                            drA("Value") = strSplit(1)
                            pdsUiValues.Tables("DocStatus2").Rows.Add(drA)
                            cboDocStatus2.SelectedValue = strSplit(1)
                            cboDocStatus3.Enabled = True


                        End If


                    Else
                        ' A status with no separator sets only the first combo.
                        If pdsUiValues.Tables("DocStatus").Select("Value = '" & strSplit(0).Replace("'", "''") & "'").Length > 0 Then
                            cboDocStatus1.SelectedValue = strSplit(0)
                            cboDocStatus2.Enabled = True
                        Else
                            Dim drA As DataRow
                            drA = pdsUiValues.Tables("DocStatus").NewRow
                            drA("Name") = strSplit(0)
                            drA("Value") = strSplit(0)
                            pdsUiValues.Tables("DocStatus").Rows.Add(drA)
                            cboDocStatus1.SelectedValue = strSplit(0)
                            cboDocStatus2.Enabled = True
                        End If

                    End If
                    ' The third part is checked against DocStatus3. Only the branch that finds it
                    ' changes enablement, and that branch enables cboDocStatus2.
                    If strSplit.GetUpperBound(0) >= 2 Then
                        If pdsUiValues.Tables("DocStatus3").Select("Value = '" & strSplit(2).Replace("'", "''") & "'").Length > 0 Then
                            cboDocStatus3.SelectedValue = strSplit(2)
                            cboDocStatus2.Enabled = True
                        Else
                            Dim drA As DataRow
                            drA = pdsUiValues.Tables("DocStatus3").NewRow
                            drA("Name") = strSplit(2)
                            drA("Value") = strSplit(2)
                            pdsUiValues.Tables("DocStatus3").Rows.Add(drA)
                            cboDocStatus3.SelectedValue = strSplit(2)
                        End If
                    End If

                    ' An empty value keeps the defaults. Otherwise exactly three parts are read
                    ' (field, macro, value), so fewer parts throw an index error that the Catch
                    ' below wraps.
                    If Not String.IsNullOrEmpty(CType(pdrRule("AndDocumentField"), String)) Then
                        strSplit = Split(CType(pdrRule("AndDocumentField"), String), pcstrSeparator)
                        cboAndDocField.SelectedValue = strSplit(0)
                        cboAndMacro.SelectedValue = strSplit(1)
                        txtAndValue.Text = strSplit(2)
                    End If

                    'Setup General
                    cboValidationLevel.SelectedValue = pdrRule("ValidationLevel")
                    ' SelectedValue takes the raw column object, matched against each combo's
                    ' Value column.
                    cboErrorLevel.SelectedValue = pdrRule("ErrorLevel")
                    cboEvent.SelectedValue = pdrRule("Event")




                    'Setup Details

                    If pdrRule("ValidationLevel") = "DocItem" Then
                        ' ValidationLevel "DocItem" sends the field settings to the item-tab
                        ' controls; any other value sends them to the header-tab controls.
                        cboQWFieldItem.SelectedValue = pdrRule("Field")
                        cboFieldTypeItem.SelectedValue = pdrRule("FieldType")
                        cboItemLine.SelectedValue = pdrRule("ItemLine")
                        txtUserFieldItem.Text = CType(pdrRule("UserFieldName"), String)
                        ' An empty CustomMessage means False. Other text is converted to Boolean,
                        ' so "True" or "False" works, and text that cannot be converted throws.
                        chkCustomerErrorsItem.Checked = CType(If(String.IsNullOrEmpty(CType(pdrRule("CustomMessage"), String)), False, CType(pdrRule("CustomMessage"), Boolean)), Boolean)
                    Else
                        cboQWFieldHeader.SelectedValue = pdrRule("Field")
                        cboFieldTypeHeader.SelectedValue = pdrRule("FieldType")
                        txtUserFieldHeader.Text = CType(pdrRule("UserFieldName"), String)
                        chkCustomerErrorsHeader.Checked = CType(If(String.IsNullOrEmpty(CType(pdrRule("CustomMessage"), String)), False, CType(pdrRule("CustomMessage"), Boolean)), Boolean)
                    End If
                    ' Each label follows its own check box. The box on the tab that was not filled
                    ' stays unchecked, so its label gets the user-field text.
                    If chkCustomerErrorsHeader.Checked Then
                        lblQWUserField.Text = "Custom Error Message"
                    Else
                        lblQWUserField.Text = "User QuoteWerks Field"
                    End If
                    If chkCustomerErrorsItem.Checked Then
                        lblQWUserField2.Text = "Custom Error Message"
                    Else
                        lblQWUserField2.Text = "User QuoteWerks Field"
                    End If
                    'Setup Macro
                    cboMacro.SelectedValue = pdrRule("Macro")
                    ' The column object is assigned straight to Text and relies on implicit
                    ' conversion.
                    txtArgument.Text = (pdrRule("Argument"))
                    ' Macro "13" relabels the argument controls and swaps the argument list for
                    ' the Boolean table.
                    If pdrRule("Macro") = "13" Then
                        lblArgsMacro.Text = "Further Checks Required"
                        lblAppend.Text = "Further Arguments"
                        txtAppend.Text = ((pdrRule("Append")).ToString)

                        ' Rebinding replaces the ArgMacro list. Index 0 is the default, and index
                        ' 1 is chosen when the saved text equals "True" ignoring case, so the
                        ' Boolean table needs at least two rows with the true option second.
                        cboArgumentMacro.DataSource = pdsUiValues.Tables("Boolean")
                        cboArgumentMacro.DisplayMember = "Name"
                        cboArgumentMacro.ValueMember = "Value"
                        cboArgumentMacro.SelectedIndex = 0

                        If String.Compare(CType(pdrRule("ArgumentMacro"), String), "True", True) = 0 Then
                            cboArgumentMacro.SelectedIndex = 1
                        End If


                    Else
                        ' Other macros look up the saved argument by value in the ArgMacro list
                        ' bound at load.
                        cboArgumentMacro.SelectedValue = pdrRule("ArgumentMacro")
                    End If

                    ' Append is set for every macro, so for macro "13" it is simply assigned
                    ' twice.
                    txtAppend.Text = ((pdrRule("Append")).ToString)
                    ' This comparison is case-sensitive, unlike the one above, so only the exact
                    ' text "True" that the save writes ticks the case-sensitive box.
                    If pdrRule("CaseSensitive") = "True" Then
                        chkCaseSensitive.Checked = True
                    Else
                        chkCaseSensitive.Checked = False
                    End If
                End If
            Catch ex As Exception
                ' Any error while filling the controls ends here and is reported by the outer
                ' handler.
                Throw New Exception("An error occurred loading the current rule." + vbCrLf + ex.Message)
            End Try
            ' Reached only when both stages succeed without an exception.
            pblnFormLoaded = True
            objSplash.Close()
        Catch ex As Exception
            ' The null check covers a failure inside the Splash constructor itself.
            If objSplash IsNot Nothing Then objSplash.Close()
            ' Shows the default frmConfiguration instance, then reports the combined message and
            ' closes the wizard from inside its own Load handler.
            frmConfiguration.Show()
            pobjUM.FatalErrorMessage("An error occurred starting the ConnectIt-Workflow Rule Wizard." + vbCrLf + vbCrLf + ex.Message)
            Me.Close()
        End Try
    End Sub
    
End Class
End Namespace
