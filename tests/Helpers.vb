Imports System.Reflection

''' <summary>
''' A fresh folder "work" beside the tests with the shipped cit_doc.xml and the sample Sage 200
''' company, made the current folder, and the configuration form opened on it.
''' </summary>
Public MustInherit Class FormFixture

    Protected strWork As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "work")
    Protected frm As frmConfiguration

    <SetUp>
    Public Sub MakeWorkFolder()
        If Directory.Exists(strWork) Then Directory.Delete(strWork, True)
        Directory.CreateDirectory(strWork)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cit_doc.xml"), Path.Combine(strWork, "cit_doc.xml"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sage200", "DemoData.xml"), Path.Combine(strWork, "DemoData.xml"))
        Environment.CurrentDirectory = strWork
    End Sub

    <TearDown>
    Public Sub CloseForm()
        If frm IsNot Nothing Then frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Writes the options, name then value, to cit_main.xml and opens the form; returns the texts of
    ''' the message boxes that the start showed.
    ''' </summary>
    Protected Function OpenForm(ParamArray strOptions() As String) As List(Of String)
        Dim objMain As New Settings("cit_main.xml", True)
        For intIndex As Integer = 0 To strOptions.Length - 1 Step 2
            objMain.SetOption(strOptions(intIndex), strOptions(intIndex + 1))
        Next
        objMain.Store()
        frm = New frmConfiguration
        Return Answer(AddressOf frm.Show)
    End Function

    ''' <summary>
    ''' Runs the action and answers the message boxes it shows with the answers in turn (OK past
    ''' them); returns their texts.
    ''' </summary>
    Protected Shared Function Answer(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim strTexts As New List(Of String)
        Dim tmrBoxes As New Timer With {.Interval = 20}
        AddHandler tmrBoxes.Tick, Sub()
                                      For Each frmBox As Form In Application.OpenForms.Cast(Of Form).ToList
                                          If frmBox.GetType.Name = "MessageBoxForm" AndAlso frmBox.Visible AndAlso frmBox.DialogResult = DialogResult.None Then
                                              strTexts.Add(CStr(frmBox.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmBox)))
                                              frmBox.DialogResult = If(strTexts.Count <= answers.Length, answers(strTexts.Count - 1), DialogResult.OK)
                                          End If
                                      Next
                                  End Sub
        tmrBoxes.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            tmrBoxes.Dispose()
        End Try
        Return strTexts
    End Function

    ''' <summary>
    ''' Raises a control's event, such as OnClick or OnLostFocus, as the user's action does.
    ''' </summary>
    Protected Shared Function Raise(ByVal ctl As Control, ByVal strOnEvent As String, ParamArray answers() As DialogResult) As List(Of String)
        Return Answer(Sub() GetType(Control).GetMethod(strOnEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty}), answers)
    End Function

End Class
