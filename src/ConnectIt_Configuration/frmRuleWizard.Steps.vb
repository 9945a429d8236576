' Runs a step-by-step wizard that builds one validation rule through seven panels shown one at a
' time at the same position (pcintPanelLeft, pcintPanelTop): intro, general, then either document
' header or document item, macro, an optional argument step, and summary. Next and Back each hide
' the visible panel and show a neighbour. The shared flags pblnDocItem and pblnArgument record
' which branch Next took, so Back, updateSummary and btnAddRule follow the same path.
' pblnShowCloseMsg is set once the user leaves the intro and turns on the exit confirmation. Add
' Rule copies the control values into the row pdrRule and passes it, with pblnEditMode, to
' frmConfiguration.getData.
Namespace ConnectIt_Configuration
Partial Public Class frmRuleWizard
    Inherits System.Windows.Forms.Form

#Region "   Constants   "

#End Region 'Constants

#Region "   Private Variables   "

#End Region 'Private Variables

#Region "   Objects   "

#End Region 'Objects

#Region "   Controls   "

#End Region 'Controls

#Region "   Form Events   "

    ''' <summary>
    ''' Asks for confirmation only after the user has left the intro panel. Answering No cancels the
    ''' close and keeps the wizard open. Any other close path shows frmConfiguration again, so the
    ''' configuration form comes back whenever the wizard actually closes.
    ''' </summary>
    Private Sub frmRuleWizard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.pblnShowCloseMsg Then
            Dim blnEmpty As Boolean
            ' blnEmpty is True once the user is past the general panel (neither intro nor general
            ' is showing), and only then does the prompt add the warning that entered details will
            ' be lost.
            blnEmpty = Not (pan1_Intro.Visible Or pan2_General.Visible)
            If Me.pobjUM.YesNoMessage("Are you sure you want to exit the ConnectIt-Workflow Rule wizard?" & IIf(blnEmpty, vbNewLine & vbNewLine & _
                                                                                         "Any details you have entered will be lost.", "")) = MsgBoxResult.No Then
                e.Cancel = True
            Else
                frmConfiguration.Show()
            End If
        Else
            frmConfiguration.Show()
        End If
    End Sub
    ''' <summary>
    ''' Each block hides one panel and shows the next, and the blocks are checked from the last
    ''' stage back to the first. A panel shown by one block has therefore already been tested, so
    ''' one click moves exactly one step. Reversing the order would let a single click cascade from
    ''' intro through several panels.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Leaving the argument panel always ends at the summary, so the labels are refreshed just
        ' before it appears.
        If pan6_Argument.Visible Then
            pan6_Argument.Visible = False
            updateSummary()
            pan7_Summary.Left = pcintPanelLeft
            pan7_Summary.Top = pcintPanelTop
            pan7_Summary.Visible = True
        End If

        If pan5_Macro.Visible Then
            pan5_Macro.Visible = False
            ' A macro whose Level is "1" takes no argument. The argument step is skipped, its
            ' inputs are reset so stale values are not shown, and pblnArgument is cleared so Back
            ' from the summary returns to the macro panel and btnAddRule stores empty argument
            ' fields.
            If cboMacro.SelectedItem("Level") = "1" Then
                cboArgumentMacro.SelectedIndex = 0
                txtArgument.Text = ""
                chkCaseSensitive.Checked = False
                btnCaseSensitiveHelp.Visible = False
                updateSummary()
                pan7_Summary.Left = pcintPanelLeft
                pan7_Summary.Top = pcintPanelTop
                pan7_Summary.Visible = True
                pblnArgument = False
            Else
                ' The case-sensitive option is hidden first. The Level "3" test below may show it
                ' again, so it appears only for that level with a Text field type.
                chkCaseSensitive.Visible = False
                btnCaseSensitiveHelp.Visible = False
                pan6_Argument.Left = pcintPanelLeft
                pan6_Argument.Top = pcintPanelTop
                pan6_Argument.Visible = True
                pblnArgument = True
                ' The selected macro row's ArgDescription tells the user what the argument must
                ' contain.
                lblArgDescription.Text = cboMacro.SelectedItem("ArgDescription")
            End If
            ' Either field type combo counts, because only one of the header and item panels was
            ' used but both keep their text.
            If cboMacro.SelectedItem("Level") = "3" And _
            ((cboFieldTypeItem.Text = "Text") Or (cboFieldTypeHeader.Text = "Text")) Then
                chkCaseSensitive.Visible = True
                btnCaseSensitiveHelp.Visible = True
            End If
        End If

        If pan4_DocItem.Visible Then
            pan4_DocItem.Visible = False
            pan5_Macro.Left = pcintPanelLeft
            pan5_Macro.Top = pcintPanelTop
            pan5_Macro.Visible = True
            ' The macro list depends on the validation level chosen on the general panel. On the
            ' item path in edit mode the stored rule's Macro is preselected; otherwise the
            ' selected value is set to 0.
            If Not cboValidationLevel.SelectedValue = "DocHeader" Then
                cboMacro.DataSource = pdsUiValues.Tables("MacroDocItem")
                cboMacro.DisplayMember = "Name"
                cboMacro.ValueMember = "Value"
                cboMacro.SelectedValue = IIf(pblnEditMode, pdrRule("Macro"), 0)
            Else
                cboMacro.DataSource = pdsUiValues.Tables("MacroDocHeader")
                cboMacro.DisplayMember = "Name"
                cboMacro.ValueMember = "Value"
            End If
        End If

        ' Same table choice as the item path, but no selection is applied here, so the combo keeps
        ' whatever selection binding the new data source gives it.
        If pan3_DocHeader.Visible Then
            pan3_DocHeader.Visible = False
            pan5_Macro.Left = pcintPanelLeft
            pan5_Macro.Top = pcintPanelTop
            pan5_Macro.Visible = True
            If Not cboValidationLevel.SelectedValue = "DocHeader" Then
                cboMacro.DataSource = pdsUiValues.Tables("MacroDocItem")
                cboMacro.DisplayMember = "Name"
                cboMacro.ValueMember = "Value"
            Else
                cboMacro.DataSource = pdsUiValues.Tables("MacroDocHeader")
                cboMacro.DisplayMember = "Name"
                cboMacro.ValueMember = "Value"
            End If
        End If

        If pan2_General.Visible Then
            pan2_General.Visible = False
            ' The branch is recorded in pblnDocItem. Back, updateSummary and btnAddRule read it to
            ' know whether the header or the item controls hold the rule's field details.
            If cboValidationLevel.SelectedValue = "DocHeader" Then
                pan3_DocHeader.Left = pcintPanelLeft
                pan3_DocHeader.Top = pcintPanelTop
                pan3_DocHeader.Visible = True
                pblnDocItem = False
            Else
                pan4_DocItem.Left = pcintPanelLeft
                pan4_DocItem.Top = pcintPanelTop
                pan4_DocItem.Visible = True
                pblnDocItem = True
            End If
        End If

        If pan1_Intro.Visible Then
            pan1_Intro.Visible = False
            pan2_General.Left = pcintPanelLeft
            pan2_General.Top = pcintPanelTop
            pan2_General.Visible = True
            ' From here on, closing the form triggers the confirmation in FormClosing.
            pblnShowCloseMsg = True
        End If

    End Sub
    ''' <summary>
    ''' The checks run from the first stage forward. A panel made visible by one block has already
    ''' been tested, so each click goes back exactly one step. Panels are only made visible here,
    ''' because their positions were already set when Next first showed them.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        If pan2_General.Visible Then
            pan2_General.Visible = False
            pan1_Intro.Visible = True
            btnBack.Enabled = False
        End If
        If pan3_DocHeader.Visible Then
            pan3_DocHeader.Visible = False
            pan2_General.Visible = True
        End If
        If pan4_DocItem.Visible Then
            pan4_DocItem.Visible = False
            pan2_General.Visible = True
        End If
        If pan5_Macro.Visible Then
            pan5_Macro.Visible = False
            ' Back from the macro panel returns to whichever field panel Next came from, using the
            ' flag set on the general step.
            If pblnDocItem Then
                pan4_DocItem.Visible = True
            Else
                pan3_DocHeader.Visible = True
            End If
        End If
        If pan6_Argument.Visible Then
            pan6_Argument.Visible = False
            pan5_Macro.Visible = True
        End If
        If pan7_Summary.Visible Then
            pan7_Summary.Visible = False
            ' pblnArgument tells whether the summary was reached through the argument panel or
            ' straight from the macro panel.
            If pblnArgument Then
                pan6_Argument.Visible = True
            Else
                pan5_Macro.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Back is enabled exactly while the intro panel is hidden. sender.Visible = False is a
    ''' comparison whose Boolean result is assigned.
    ''' </summary>
    Private Sub pan1_Intro_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pan1_Intro.VisibleChanged
        btnBack.Enabled = sender.Visible = False
    End Sub
    ''' <summary>
    ''' Next is disabled while the summary, the last panel, is showing, and enabled again when Back
    ''' leaves it.
    ''' </summary>
    Private Sub pan7_Summary_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pan7_Summary.VisibleChanged
        btnNext.Enabled = sender.Visible = False
    End Sub

#End Region ' Form Events

#Region "   Methods   "

    ''' <summary>
    ''' Fills the summary labels from the wizard controls, choosing header or item controls by
    ''' pblnDocItem. Document types and statuses are joined with pcstrSeparator, and empty boxes are
    ''' skipped. For example, type boxes "Quote", "" and "Order" give "Quote", the separator, then
    ''' "Order", because the third box is appended even when the second is empty.
    ''' </summary>
    Private Sub updateSummary()
        lblSummaryName.Text = txtName.Text
        If Not String.IsNullOrEmpty(cboDocType2.Text) Then
            lblSummaryDocType.Text = cboDocType1.Text & pcstrSeparator & cboDocType2.Text
        Else
            lblSummaryDocType.Text = cboDocType1.Text
        End If
        If Not String.IsNullOrEmpty(cboDocType3.Text) Then
            lblSummaryDocType.Text = lblSummaryDocType.Text & pcstrSeparator & cboDocType3.Text
        End If
        If Not String.IsNullOrEmpty(cboDocStatus2.Text) Then
            lblSummaryDocStatus.Text = cboDocStatus1.Text & pcstrSeparator & cboDocStatus2.Text
        Else
            lblSummaryDocStatus.Text = cboDocStatus1.Text
        End If
        If Not String.IsNullOrEmpty(cboDocStatus3.Text) Then
            lblSummaryDocStatus.Text = lblSummaryDocStatus.Text & pcstrSeparator & cboDocStatus3.Text
        End If
        ' The extra condition is shown as field, macro and value joined by the separator, and only
        ' when a field was chosen.
        If Not String.IsNullOrEmpty(cboAndDocField.Text) Then
            lblSummaryAndDocField.Text = cboAndDocField.Text & pcstrSeparator & cboAndMacro.Text & pcstrSeparator & txtAndValue.Text
        End If
        lblSummaryErrorLevel.Text = cboErrorLevel.Text
        lblSummaryValidationLevel.Text = cboValidationLevel.Text
        ' Item line exists only on the item panel, so the header branch leaves its label
        ' untouched.
        If pblnDocItem Then
            lblSummaryUserFieldName.Text = txtUserFieldItem.Text
            lblSummaryQWField.Text = cboQWFieldItem.Text
            lblSummaryFieldType.Text = cboFieldTypeItem.Text
            lblSummaryItemLine.Text = cboItemLine.Text
        Else
            lblSummaryUserFieldName.Text = txtUserFieldHeader.Text
            lblSummaryQWField.Text = cboQWFieldHeader.Text
            lblSummaryFieldType.Text = cboFieldTypeHeader.Text

        End If
        lblSummaryMacro.Text = cboMacro.Text
        ' The argument labels are filled only when the argument step was used.
        If pblnArgument Then
            lblSummaryArg.Text = txtArgument.Text
            lblSummaryArgMacro.Text = cboArgumentMacro.Text
        End If
        lblSummaryEvent.Text = cboEvent.Text
        lblSummaryCaseSensitive.Text = chkCaseSensitive.Checked.ToString
    End Sub
#End Region ' Methods

#Region "   Button Events   "

    ''' <summary>
    ''' Writes the wizard's values into pdrRule using the same joining rules as updateSummary.
    ''' Combos contribute SelectedValue rather than the shown text, so stored values can differ from
    ''' the summary. The form is then hidden and the row is handed to frmConfiguration.getData
    ''' together with pblnEditMode.
    ''' </summary>
    Private Sub btnAddRule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddRule.Click
        pdrRule("Name") = txtName.Text
        Dim strValue As String
        If Not String.IsNullOrEmpty(cboDocType2.Text) Then
            strValue = cboDocType1.Text & pcstrSeparator & cboDocType2.Text
        Else
            strValue = cboDocType1.Text
        End If
        If Not String.IsNullOrEmpty(cboDocType3.Text) Then strValue &= pcstrSeparator & cboDocType3.Text
        pdrRule("DocumentType") = strValue

        If Not String.IsNullOrEmpty(cboDocStatus2.Text) Then
            strValue = cboDocStatus1.Text & pcstrSeparator & cboDocStatus2.Text
        Else
            strValue = cboDocStatus1.Text
        End If
        If Not String.IsNullOrEmpty(cboDocStatus3.Text) Then strValue &= pcstrSeparator & cboDocStatus3.Text
        pdrRule("DocumentStatus") = strValue
        ' An empty string is stored when no condition field is chosen. Otherwise field, macro and
        ' value are packed into one separator-joined string, in that order.
        If String.IsNullOrEmpty(cboAndDocField.Text) Then
            pdrRule("AndDocumentField") = String.Empty
        Else
            pdrRule("AndDocumentField") = cboAndDocField.SelectedValue & pcstrSeparator & cboAndMacro.SelectedValue & pcstrSeparator & txtAndValue.Text
        End If
        pdrRule("ErrorLevel") = cboErrorLevel.SelectedValue
        pdrRule("ValidationLevel") = cboValidationLevel.SelectedValue
        ' The header path has no item line, so ItemLine is stored as an empty string.
        ' CustomMessage records whether the user field box holds a custom error message rather
        ' than a field caption.
        If pblnDocItem Then
            pdrRule("UserFieldName") = txtUserFieldItem.Text
            pdrRule("Field") = cboQWFieldItem.SelectedValue
            pdrRule("FieldType") = cboFieldTypeItem.SelectedValue
            pdrRule("CustomMessage") = chkCustomerErrorsItem.Checked
            pdrRule("ItemLine") = cboItemLine.SelectedValue
        Else
            pdrRule("UserFieldName") = txtUserFieldHeader.Text
            pdrRule("Field") = cboQWFieldHeader.SelectedValue
            pdrRule("FieldType") = cboFieldTypeHeader.SelectedValue
            pdrRule("CustomMessage") = chkCustomerErrorsHeader.Checked
            pdrRule("ItemLine") = ""
        End If
        pdrRule("Macro") = cboMacro.SelectedValue
        ' Without an argument step, Argument and ArgumentMacro are blank and Append is the string
        ' "False". Per the Append help text, that means the user is only warned when the rule
        ' fails.
        If pblnArgument Then
            pdrRule("Argument") = txtArgument.Text
            pdrRule("ArgumentMacro") = cboArgumentMacro.SelectedValue
            pdrRule("Append") = txtAppend.Text
        Else
            pdrRule("Argument") = ""
            pdrRule("ArgumentMacro") = ""
            pdrRule("Append") = "False"
        End If
        pdrRule("Event") = cboEvent.SelectedValue
        ' Stored as the text "True" or "False", matching the summary label.
        pdrRule("CaseSensitive") = chkCaseSensitive.Checked.ToString
        Me.Hide()
        frmConfiguration.getData(pdrRule, pblnEditMode)
    End Sub
    ''' <summary>
    ''' The second document type and status boxes are enabled only after a specific first type, not
    ''' "All", is chosen. This handler never disables them again.
    ''' </summary>
    Private Sub cboDocType1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDocType1.Leave
        If cboDocType1.SelectedItem("Name") <> "All" Then
            cboDocType2.Enabled = True
            cboDocStatus2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The third type and status boxes open only once the second type has text, keeping the three
    ''' boxes filled in order.
    ''' </summary>
    Private Sub cboDocType2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDocType2.Leave
        If Not String.IsNullOrEmpty(cboDocType2.Text) Then
            cboDocType3.Enabled = True
            cboDocStatus3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Shared by both condition combos. An index of 0 in cboAndDocField means no field, which
    ''' disables the macro combo. The value box is enabled only when the macro index is above 1. For
    ''' example, field index 2 with macro index 1 enables the macro combo but leaves the value box
    ''' disabled. Setting SelectedIndex below raises this handler again through cboAndMacro, and the
    ''' second pass makes no further change.
    ''' </summary>
    Private Sub cboAndDocField_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAndDocField.SelectedIndexChanged, cboAndMacro.SelectedIndexChanged
        Dim blnEnable As Boolean = cboAndDocField.SelectedIndex > 0
        cboAndMacro.Enabled = blnEnable
        blnEnable = blnEnable And cboAndMacro.SelectedIndex > 1
        txtAndValue.Enabled = blnEnable
        If cboAndMacro.Enabled Then
            If cboAndMacro.SelectedIndex < 0 Then cboAndMacro.SelectedIndex = 0
        Else
            cboAndMacro.SelectedIndex = -1
        End If
    End Sub
#End Region 'Button Events


#Region "  Combo Box Events   "

    ''' <summary>
    ''' Skipped until pblnFormLoaded is set, so binding the macro list during load does not run it.
    ''' When no row is selected or the row has no Description, the lookup throws, and the catch
    ''' leaves the previous description in place.
    ''' </summary>
    Private Sub cboMacro_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMacro.SelectedIndexChanged
        If pblnFormLoaded Then
            Try
                lblMacroDescription.Text = cboMacro.SelectedItem("Description")
                lblMacroDescription.Refresh()
            Catch ex As Exception
                'Do nothing
            End Try
            ' The macro whose value is "13" repurposes the argument controls: the argument-macro
            ' combo is bound to the Boolean table and relabelled. Every other macro uses the
            ' ArgMacro list.
            If Me.cboMacro.SelectedValue = "13" Then
                lblArgsMacro.Text = "Further Checks Required"
                lblAppend.Text = "Further Arguments"
                cboArgumentMacro.DataSource = pdsUiValues.Tables("Boolean")
                cboArgumentMacro.DisplayMember = "Name"
                cboArgumentMacro.ValueMember = "Value"
            Else
                lblArgsMacro.Text = "Arguments Macro"
                lblAppend.Text = "Append"
                cboArgumentMacro.DataSource = pdsUiValues.Tables("ArgMacro")
                cboArgumentMacro.DisplayMember = "Name"
                cboArgumentMacro.ValueMember = "Value"
            End If
        End If

    End Sub

#End Region 'Combo Box Events

#Region " Check Box Events "

    ''' <summary>
    ''' Handles both the header and item checkboxes. Each checkbox relabels its own panel's user
    ''' field box, because that box holds a custom error message when checked and a QuoteWerks field
    ''' caption otherwise.
    ''' </summary>
    Private Sub chkCustomerErrors_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCustomerErrorsHeader.CheckedChanged, chkCustomerErrorsItem.CheckedChanged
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
    End Sub

#End Region 'Check Box Events

#Region " Help Button Events "

    ''' <summary>
    ''' The help buttons below each show a fixed explanation through pobjUM.InformationMessage and
    ''' change no wizard state.
    ''' </summary>
    Private Sub btnNameHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnName.Click
        Me.pobjUM.InformationMessage("A meaningful name to identify the Rule by. Please use only characters a - Z and 0 - 9" & _
                                        vbNewLine & vbNewLine & _
                                        "e.g. Description must not be blank")
    End Sub
    Private Sub btnDocTypeHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDocType.Click
        Me.pobjUM.InformationMessage("The Rule will only run on Document Type(s) selected here. Or by selecting 'All', the Rule being run on all Document Types. Up to three Document Types can be selected.")
    End Sub
    Private Sub btnDocStatusHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDocStatus.Click
        Me.pobjUM.InformationMessage("Rules are only run against the chosen Document Type and Document Status combination. " & _
        "A Document Status can be selected from the drop down or you can free tpye your own custom Document Status. The Document Status(es) is(are) " & _
        "linked to the Document Type above it. " & _
                                        "For each Document Type you have selected above, Document Status(es) must be entered. " & _
                                        "The Rule will only run on the Document Status(es) entered here." & vbNewLine & _
                                        vbNewLine & _
        "Selecting 'All' will result in the Rule being run on all Document Statuses for the associated Document Type. " & _
        "If you have entered more than one Document Type you must enter the corresponding Document Status(es). " & _
        "If you wish to enter more than one Document Status for a Document Type, the valid Status(es) should be entered in " & _
        "the respective Document Status box separated by a comma(,) with no spaces around the comma. " & _
        "e.g. 'Open,Closed'.")
    End Sub
    Private Sub btnValidationLevelHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnValidationLevel.Click
        Me.pobjUM.InformationMessage("Select the appropriate Validation Level from the drop down menu:" & vbNewLine & vbNewLine & _
                                        "Document Item - the field for validation on is on the Document Items tab." & vbNewLine & _
                                        "Document Header - the field for validation on is on one of the other tabs.")
    End Sub
    Private Sub btnErrorLevelHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnErrorLevel.Click
        Me.pobjUM.InformationMessage("Select an Error Level from the drop down menu:" & vbNewLine & vbNewLine & _
                                        "Critical - the User is not allowed to continue until all the validation rules have been met." & vbNewLine & _
                                        "Warning - the user is informed of errors and given the choice to ignore or correct the problem.")
    End Sub
    Private Sub btnTriggerEventHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTriggerEvent.Click
        Me.pobjUM.InformationMessage("Select a Trigger Event from the drop down menu. This is the QuoteWerks event that will trigger ConnectIt-Workflow to run this Rule.")
    End Sub
    ''' <summary>
    ''' One handler serves both the header and item field help buttons, since the explanation is the
    ''' same on both panels.
    ''' </summary>
    Private Sub btnFieldHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeaderFieldHelp.Click, btnItemFieldHelp.Click
        Me.pobjUM.InformationMessage("Select the field that the Rule will run on from the list of QuoteWerks default field names.")
    End Sub
    Private Sub btnFieldTypeHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeadFieldTypeHelp.Click, btnItemFieldTypeHelp.Click
        Me.pobjUM.InformationMessage("Select the type of the field selected above.")
    End Sub
    Private Sub btnHeadUserFieldHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeadUserFieldHelp.Click, btnItemUserFieldHelp.Click
        Me.pobjUM.InformationMessage("Enter the QuoteWerks customised label caption. This is so that it can be displayed in error messages rather than displaying the default QuoteWerks field name.")
    End Sub
    Private Sub btnItemLineHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItemLineHelp.Click
        Me.pobjUM.InformationMessage("Select which lines and Line Item Type(s) from the document items grid that the Rule is to validate on.")
    End Sub
    Private Sub btnMacroHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMacroHelp.Click
        Me.pobjUM.InformationMessage("Select the type of validation you require this Rule to run.")
    End Sub
    Private Sub btnArgHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArgHelp.Click
        Me.pobjUM.InformationMessage("Enter any extra values required for the macro as described above.")
    End Sub
    Private Sub btnArgMacroHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArgMacroHelp.Click
        Me.pobjUM.InformationMessage("Select an Argument Macro if required. This is calculated when the rule is run and inserts a dynamic date as an argument." & _
                                                 vbNewLine & vbNewLine & "e.g. Selecting The Current System Date will result in the current system date being inserted as an argument, so comparisons can be done to todays date, first day of the month etc.")
    End Sub
    Private Sub btnCaseSensitiveHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCaseSensitiveHelp.Click
        Me.pobjUM.InformationMessage("Tick if the Rule is to be case sensitive.")
    End Sub
    ''' <summary>
    ''' Describes the values btnAddRule stores in the Append column from txtAppend: "False", "True",
    ''' or a literal value.
    ''' </summary>
    Private Sub btnAppend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAppend.Click
        Me.pobjUM.InformationMessage("If you would like ConnectIt-Workflow to update the document automatically when a rule fails enter " & _
                                     "one of the following:" & vbNewLine & vbNewLine & _
                                     "False - The user will be warned of the error." & vbNewLine & _
                                     "True - The argument for the rule will be entered, if there is more than 1 value the first will be used." & vbNewLine & _
                                     "If you enter a value other than true or false this value will be inserted into the field if the rule fails.")
    End Sub
    ''' <summary>
    ''' Shared by the header and item custom-message help buttons. It matches the relabelling done
    ''' in chkCustomerErrors_CheckedChanged.
    ''' </summary>
    Private Sub btnCustomerErrorMessagesHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomerErrorMessagesHelp.Click, btnCustomerErrorMessagesHelpItem.Click
        Me.pobjUM.InformationMessage("If you would like ConnectIt-Workflow to display custom messages when a rule fails check the box and enter the message into the Custom Error Message field.")
    End Sub


#End Region 'Help Button Events

End Class
End Namespace
