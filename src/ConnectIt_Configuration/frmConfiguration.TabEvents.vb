' Event handlers for the configuration form's Sage, document-settings, test-button and
' delete-document areas, all guarded by form-level flags and reporting through pobjUM messages.
' The tax and company-select handlers check pblnConfigLoaded so their effects run only after
' configuration has loaded. The connection tests build a Sage or QW connection from the form's
' fields, report the outcome and then release it. The override test buttons count the
' separator-delimited entries in related text boxes and require the counts to match. The delete
' handler connects to Sage 200 through the form-level pobjSage, counts matching documents, asks
' twice for confirmation and deletes them.
Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region "Form Events"

#End Region


#Region "Sage Tab Control"

    Private Sub chkEnableEuroTaxCode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableEuroTaxCode.CheckedChanged
        ' The guard keeps this handler from acting while the configuration is still being loaded,
        ' when setting Checked would otherwise reload tax lists and reset selections.
        If pblnConfigLoaded = True Then
            If chkEnableEuroTaxCode.Checked = True Then
                chkCustWizardLoadTaxCode.Enabled = True
                ' The tax combos are enabled only if pblnTaxLoaded is True after this load
                ' attempt; otherwise they stay as they were and an error is shown.
                LoadTaxDropDowns()
                If pblnTaxLoaded = True Then
                    cboEuroTaxCode.Enabled = True
                    cboZeroRatedTaxCode.Enabled = True
                    ' Setting SelectedIndex to 0 needs at least one item in each list, or the
                    ' ComboBox raises ArgumentOutOfRangeException.
                    cboEuroTaxCode.SelectedIndex = 0
                    cboZeroRatedTaxCode.SelectedIndex = 0
                Else
                    pobjUM.ErrorMessage("Failed to load Sage Tax Codes, please check the Sage Logon Settings.")
                End If
            Else
                chkCustWizardLoadTaxCode.Enabled = False
                ' Unchecking here can raise the wizard checkbox's own CheckedChanged event, so
                ' turning Euro tax codes off also clears that option.
                chkCustWizardLoadTaxCode.Checked = False
                cboEuroTaxCode.Enabled = False
                ' SelectedIndex -1 clears the selection, so a disabled combo holds no tax code.
                cboEuroTaxCode.SelectedIndex = -1
                cboZeroRatedTaxCode.Enabled = False
                cboZeroRatedTaxCode.SelectedIndex = -1
            End If
        End If
    End Sub


    Private Sub chkSageCompanyUserSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSageCompanyUserSelect.CheckedChanged
        ' SetControlStates runs before the guard, so control states are refreshed even while
        ' configuration is loading; only the warning waits for pblnConfigLoaded.
        SetControlStates()
        If pblnConfigLoaded = True Then
            If chkSageCompanyUserSelect.Checked = True Then
                ' The warning is shown only when the option is switched on after loading, not when
                ' it is switched off.
                pobjUM.InformationMessage("Please ensure that the Tax and Currency codes do not differ across company files as this could cause issues with tax and pricing calculation.")
            End If
        End If


    End Sub

#End Region

#Region "Document Settings Grid"
    ''' <summary>
    ''' Fills a row the user has just started in the grid with default values, so a new
    ''' document-settings row starts with a full set of values.
    ''' </summary>
    Private Sub grdDocumentSettings_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grdDocumentSettings.UserAddedRow
        Dim objCells As Object()
        ' ReDim with upper bound 39 gives 40 elements, indices 0 to 39, one per value in column
        ' order.
        ReDim objCells(39)

        ' Set the Default Value(s)
        objCells(0) = "QUOTE"
        objCells(1) = ""
        objCells(2) = ""
        objCells(3) = "Sales Order"
        objCells(4) = False
        objCells(5) = True
        objCells(6) = "ShipTo"
        objCells(7) = "SoldTo"
        objCells(8) = False
        objCells(9) = False
        objCells(10) = False
        objCells(11) = False
        objCells(12) = False
        objCells(13) = False
        objCells(14) = False
        objCells(15) = False
        objCells(16) = ""
        objCells(17) = ""
        objCells(18) = ""
        objCells(19) = ""
        objCells(20) = ""
        objCells(21) = ""
        objCells(22) = ""
        objCells(23) = ""
        objCells(24) = False
        objCells(25) = False
        objCells(26) = False
        objCells(27) = False
        objCells(28) = False
        objCells(29) = False
        objCells(30) = False
        objCells(31) = False
        objCells(32) = ""
        objCells(33) = ""
        objCells(34) = ""
        objCells(35) = ""
        objCells(36) = ""
        objCells(37) = ""
        objCells(38) = ""
        objCells(39) = ""

        ' When the user starts typing in the new-row placeholder, the grid appends a fresh
        ' placeholder as its last row, so the row just added sits at RowCount - 2; with 3 data
        ' rows plus the new one and its placeholder, RowCount is 5 and index 3 is filled.
        grdDocumentSettings.Rows(grdDocumentSettings.RowCount - 2).SetValues(objCells)

    End Sub

    Private Sub grdDocumentSettings_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdDocumentSettings.DataError

        ' Clearing the flag before showing the message means only the first data error is
        ' reported; later errors are silent until pblnDisplayGridError is set True again.
        If pblnDisplayGridError = True Then
            pblnDisplayGridError = False
            pobjUM.ErrorMessage("There is a problem with the information in the Document Settings grid. Please check the information entered and try again." & vbCrLf & vbCrLf & e.Exception.Message)
        End If

    End Sub

#End Region


#Region "Test Buttons"

    Private Sub btnTestSageConnection_Click(sender As Object, e As EventArgs) Handles btnTestSageConnection.Click

        Dim objConnection As hit.Sage200.Connection

        Try
            Cursor = Cursors.WaitCursor


            objConnection = New hit.Sage200.Connection(System.Environment.UserDomainName & "\" & System.Environment.UserName, Me.txtSageCompany.Text)
            ' If Connect returns False without throwing, no message is shown and no Disconnect is
            ' made, but the tax lists are still reloaded.
            If objConnection.Connect(True) Then
                pobjUM.InformationMessage("Logon Information Tested OK!")
                objConnection.Disconnect()
            End If
            ' Tax lists are reloaded after each test that does not throw, so a corrected logon
            ' repopulates the tax combos.
            LoadTaxDropDowns()

        Catch objException As Exception
            pobjUM.ErrorMessage("Logon failed. Please check the details and try again." & vbCrLf & vbCrLf & objException.Message)
        Finally
            ' The cursor is restored in Finally, so it returns to the default after both success
            ' and failure.
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnTestQWConnection_Click(sender As Object, e As EventArgs) Handles btnTestQWConnection.Click

        Dim objQW As hitQWDBConnection = Nothing

        Try
            Cursor = Cursors.WaitCursor

            ' All QW connection settings come straight from the form controls, so the test checks
            ' exactly what is on screen, saved or not.
            objQW = New hitQWDBConnection(Me.cboQWEdition.Text, Me.chkQWRehosted.Checked, Me.txtQWServer.Text, Me.txtQWLogon.Text, Me.txtQWPassword.Text, Me.txtQWDBName.Text, Me.txtQWDBOwner.Text)
            If objQW.TestConnection Then
                pobjUM.InformationMessage("Logon Information Tested OK!")
            End If

        Catch objException As Exception
            pobjUM.ErrorMessage("Logon failed. Please check the details and try again." & vbCrLf & vbCrLf & objException.Message)
        Finally
            ' Disconnect runs in Finally so the connection is closed after both the success path
            ' and the error message.
            objQW.Disconnect()
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnDocumentSalesHeaderTest_Click(sender As Object, e As EventArgs) Handles btnDocumentSalesHeaderTest.Click
        Dim intIntegrationFields As Integer
        Dim intDefaultValues As Integer
        Dim intHardBlank As Integer


        ' Each count is the upper bound of the split array plus one; text holding two separators
        ' gives GetUpperBound(0) = 2, so 3 values. Empty text splits into one empty string, giving
        ' a count of 1.
        intIntegrationFields = Me.txtSalesOverrideHeaderFields.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intDefaultValues = Me.txtSalesOverrideHeaderValues.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intHardBlank = Me.txtSalesOverrideHeaderBlanks.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        ' All three counts must be equal: fields with 3 entries, values with 3 and blanks with 2
        ' fails on the second test. Or evaluates both sides, which is harmless here since both are
        ' plain comparisons.
        If (intIntegrationFields <> intDefaultValues) Or (intIntegrationFields <> intHardBlank) Then
            ' The message lists each label with its count so the user can see which option is out
            ' of step.
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running the ConnectIt utility. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblSalesOverrideHeaderFields.Text & ": " & intIntegrationFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblSalesOverrideHeaderValues.Text & ": " & intDefaultValues.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblSalesOverrideHeaderBlanks.Text & ": " & intHardBlank.ToString & " values" & vbCrLf)

        Else
            ' The group box caption names the section in the success message, so renaming the
            ' group changes the text.
            pobjUM.InformationMessage(Me.grpDocumentSalesHeader.Text & " tested OK!")
        End If
    End Sub

    Private Sub btnDocumentSalesItemTest_Click(sender As Object, e As EventArgs) Handles btnDocumentSalesItemTest.Click
        Dim intIntegrationFields As Integer
        Dim intDefaultValues As Integer
        Dim intHardBlank As Integer

        ' Same count rule as the sales header test, applied to the sales item override boxes.
        intIntegrationFields = Me.txtSalesOverrideItemFields.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intDefaultValues = Me.txtSalesOverrideItemValues.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intHardBlank = Me.txtSalesOverrideItemBlanks.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        ' Fields, values and blanks must all have the same number of entries for the item
        ' overrides.
        If (intIntegrationFields <> intDefaultValues) Or (intIntegrationFields <> intHardBlank) Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running the ConnectIt utility. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblSalesOverrideItemFields.Text & ": " & intIntegrationFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblSalesOverrideItemValues.Text & ": " & intDefaultValues.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblSalesOverrideItemBlanks.Text & ": " & intHardBlank.ToString & " values" & vbCrLf)

        Else
            pobjUM.InformationMessage(Me.grpDocumentSalesItem.Text & " tested OK!")
        End If
    End Sub

    Private Sub btnDocumentPurchaseHeaderTest_Click(sender As Object, e As EventArgs) Handles btnDocumentPurchaseHeaderTest.Click
        Dim intIntegrationFields As Integer
        Dim intDefaultValues As Integer
        Dim intHardBlank As Integer


        ' Same count rule as the sales header test, applied to the purchase header override boxes.
        intIntegrationFields = Me.txtPurchaseOverrideHeaderFields.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intDefaultValues = Me.txtPurchaseOverrideHeaderValues.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intHardBlank = Me.txtPurchaseOverrideHeaderBlanks.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        ' All three purchase header lists must have equal counts before the test reports success.
        If (intIntegrationFields <> intDefaultValues) Or (intIntegrationFields <> intHardBlank) Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running the ConnectIt utility. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideHeaderFields.Text & ": " & intIntegrationFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideHeaderValues.Text & ": " & intDefaultValues.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideHeaderBlanks.Text & ": " & intHardBlank.ToString & " values" & vbCrLf)

        Else
            pobjUM.InformationMessage(Me.grpDocumentPurchaseHeader.Text & " tested OK!")
        End If
    End Sub

    Private Sub btnDocumentPurchaseItemTest_Click(sender As Object, e As EventArgs) Handles btnDocumentPurchaseItemTest.Click
        Dim intIntegrationFields As Integer
        Dim intDefaultValues As Integer
        Dim intHardBlank As Integer

        ' Same count rule as the sales header test, applied to the purchase item override boxes.
        intIntegrationFields = Me.txtPurchaseOverrideItemFields.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intDefaultValues = Me.txtPurchaseOverrideItemValues.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intHardBlank = Me.txtPurchaseOverrideItemBlanks.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        ' All three purchase item lists must have equal counts before the test reports success.
        If (intIntegrationFields <> intDefaultValues) Or (intIntegrationFields <> intHardBlank) Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running the ConnectIt utility. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideItemFields.Text & ": " & intIntegrationFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideItemValues.Text & ": " & intDefaultValues.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblPurchaseOverrideItemBlanks.Text & ": " & intHardBlank.ToString & " values" & vbCrLf)

        Else
            pobjUM.InformationMessage(Me.grpDocumentPurchaseItem.Text & " tested OK!")
        End If
    End Sub

    Private Sub btnWizardOverrideTestCust_Click(sender As Object, e As EventArgs) Handles btnWizardOverrideTestCust.Click
        Dim intWizardFields As Integer
        Dim intWizardValues As Integer

        ' Wizard overrides have only fields and values, so only two counts are compared; two empty
        ' boxes each count 1 and pass.
        intWizardFields = Me.txtWizardOverrideFieldsCust.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intWizardValues = Me.txtWizardOverrideValuesCust.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        ' A single mismatch between the two counts is reported with both counts shown.
        If intWizardFields <> intWizardValues Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running ConnectIt. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblWizardOverrideFieldsCust.Text & ": " & intWizardFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblWizardOverrideValuesCust.Text & ": " & intWizardValues.ToString & " values")

        Else
            pobjUM.InformationMessage(Me.grpAdvancedWizardsCustomer.Text & " Overrides tested OK!")
        End If
    End Sub

    Private Sub btnWizardOverrideTestSupp_Click(sender As Object, e As EventArgs) Handles btnWizardOverrideTestSupp.Click
        Dim intWizardFields As Integer
        Dim intWizardValues As Integer

        ' Same two-list count check as the customer wizard, applied to the supplier boxes.
        intWizardFields = Me.txtWizardOverrideFieldsSupp.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intWizardValues = Me.txtWizardOverrideValuesSupp.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        If intWizardFields <> intWizardValues Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running ConnectIt. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblWizardOverrideFieldsSupp.Text & ": " & intWizardFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblWizardOverrideValuesSupp.Text & ": " & intWizardValues.ToString & " values")

        Else
            pobjUM.InformationMessage(Me.grpAdvancedWizardsSupplier.Text & " Overrides tested OK!")
        End If
    End Sub

    Private Sub btnWizardOverrideTestProd_Click(sender As Object, e As EventArgs) Handles btnWizardOverrideTestProd.Click
        Dim intWizardFields As Integer
        Dim intWizardValues As Integer

        ' Same two-list count check as the customer wizard, applied to the product boxes.
        intWizardFields = Me.txtWizardOverrideFieldsProd.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1
        intWizardValues = Me.txtWizardOverrideValuesProd.Text.Split(pcstrSplitCharacter).GetUpperBound(0) + 1

        If intWizardFields <> intWizardValues Then
            pobjUM.ErrorMessage("The number of pipe-separated values in each option do not match. This may cause errors or unexpected results when running ConnectIt. Please correct the inconsistency and try again." & vbCrLf & vbCrLf & _
                                vbTab & Me.lblWizardOverrideFieldsProd.Text & ": " & intWizardFields.ToString & " values" & vbCrLf & _
                                vbTab & Me.lblWizardOverrideValuesProd.Text & ": " & intWizardValues.ToString & " values")

        Else
            pobjUM.InformationMessage(Me.grpAdvancedWizProdOverride.Text & " tested OK!")
        End If
    End Sub

    Private Sub btnChargeFilteringCheck_Click(sender As Object, e As EventArgs) Handles btnChargeFilteringCheck.Click
        Dim ChargeList As String

        ' The list is checked before the separator, so an empty list is reported even when the
        ' separator is also empty. Whitespace-only text passes both checks.
        If Not String.IsNullOrEmpty(txtChargeFilteringList.Text) Then
            If Not String.IsNullOrEmpty(txtChargeFilteringListSeparator.Text) Then
                ' Each occurrence of the separator becomes a comma and a line break, one part
                ' number per line; with separator ";" the list "P1;P2" becomes "P1," then "P2" on
                ' the next line, followed by the closing full stop.
                ChargeList = Replace(txtChargeFilteringList.Text, txtChargeFilteringListSeparator.Text, "," & vbCrLf)
                pobjUM.InformationMessage("The following Manufacturer Part Numbers will be converted to additional charges: " & vbCrLf & ChargeList & ".")
            Else
                pobjUM.ErrorMessage("Filter check error: No separator entered.")
            End If
        Else
            pobjUM.ErrorMessage("Filter check error: No Manufacturer Part Numbers entered.")
        End If

    End Sub

#End Region

#Region "Delete Documents Tab"

    ''' <summary>
    ''' Clicking the label enables the field and value controls, which the user needs in order to
    ''' choose the filter for deletion.
    ''' </summary>
    Private Sub lblDeleteDocument_Click(sender As Object, e As EventArgs) Handles lblDeleteDocument.Click
        Me.cboDeleteDocumentField.Enabled = True
        Me.txtDeleteDocumentValue.Enabled = True
    End Sub

    Private Sub btnDeleteDocument_Click(sender As Object, e As EventArgs) Handles btnDeleteDocument.Click
        ' The first confirmation uses only the form's text; an empty value is shown as [Blank],
        ' since String.Compare returns 0 when the value equals String.Empty.
        If pobjUM.YesNoMessage("You are about to delete all Sage 200 " & Me.cboDeleteDocumentType.Text & " Document(s) with " & Me.cboDeleteDocumentField.Text & " '" & If(String.Compare(Me.txtDeleteDocumentValue.Text, String.Empty) = 0, "[Blank]", Me.txtDeleteDocumentValue.Text) & "'." & vbCrLf & vbCrLf & "Do you want to continue?") = MsgBoxResult.Yes Then

            Dim blnConnected As Boolean
            Dim intCount As Integer
            Dim blnDeleted As Boolean

            ' blnConnected stays False if the constructor or Connect throws, so Finally
            ' disconnects only a connection that was opened.
            blnConnected = False

            Try
                intCount = 0
                blnDeleted = False

                pobjSage = New hit.Sage200.Functions(System.Environment.UserDomainName & "\" & System.Environment.UserName, Me.txtSageCompany.Text)
                blnConnected = pobjSage.Connect(True)

                ' The type is matched on the combo's exact text; any other text reaches Case Else
                ' after the connection has already been made.
                Select Case Me.cboDeleteDocumentType.Text
                Case "Purchase Order"
                    ' Count and delete both use the chosen field, the typed value and "=" as the
                    ' comparison, so the count shown matches the filter the delete uses.
                    intCount = pobjSage.PurchaseOrderCount(Me.cboDeleteDocumentField.Text, Me.txtDeleteDocumentValue.Text, "=")

                    ' The second confirmation shows the real number of matching documents;
                    ' declining leaves blnDeleted False, so no success message appears.
                    If pobjUM.YesNoMessage("You are about to delete " & intCount.ToString & " " & Me.cboDeleteDocumentType.Text & " Document(s) from Sage 200." & vbCrLf & vbCrLf & "Do you want to continue?") = MsgBoxResult.Yes Then
                        blnDeleted = pobjSage.PurchaseOrderDelete(Me.cboDeleteDocumentField.Text, Me.txtDeleteDocumentValue.Text, "=")
                    End If

                Case "Sales Order"
                    intCount = pobjSage.SalesOrderCount(Me.cboDeleteDocumentField.Text, Me.txtDeleteDocumentValue.Text, "=")

                    If pobjUM.YesNoMessage("You are about to delete " & intCount.ToString & " " & Me.cboDeleteDocumentType.Text & " Document(s) from Sage 200." & vbCrLf & vbCrLf & "Do you want to continue?") = MsgBoxResult.Yes Then
                        blnDeleted = pobjSage.SalesOrderDelete(Me.cboDeleteDocumentField.Text, Me.txtDeleteDocumentValue.Text, "=")
                    End If

                Case Else
                    pobjUM.ErrorMessage("Deleting Document Type '" & Me.cboDeleteDocumentType.Text & "' is not supported!")

                End Select

                ' The success message reports intCount, the number counted before the delete, not
                ' a figure returned by the delete call.
                If blnDeleted Then
                    pobjUM.InformationMessage(intCount.ToString & " Document(s) deleted ok.")
                End If

            Catch ex As Exception
                ' Any failure during connect, count or delete lands here; the connection is still
                ' closed in Finally if it was opened.
                pobjUM.ErrorMessage("Deleting the Sage 200 " & Me.cboDeleteDocumentType.Text & " Document(s) failed:" & vbCrLf & vbCrLf & ex.Message)
            Finally
                If blnConnected Then
                    pobjSage.Disconnect()
                End If
            End Try
        End If


    End Sub

#End Region

End Class
End Namespace
