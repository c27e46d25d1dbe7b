' Runs the Visual Basic coded-step classes of App.dll through the runner on the Silverlight app's
' stand-in page (stubs/pages/qa.example/secure/pages/default.aspx), one data file per class
' (003_TestProject2/data/<class>.csv, copied to data/ in the output), and checks the final page
' through the project's page map.
Public Class AppStepsTests

    Const Url As String = "http://qa.example/secure/pages/default.aspx"

    Private Shared ReadOnly Property Bin As String
        Get
            Return TestContext.CurrentContext.TestDirectory
        End Get
    End Property

    ' The app as the steps see it, on the runner's final page.
    Private Shared ReadOnly Property App As Pages.PolarisBuildPolarisQAPage.SilverlightAppElement
        Get
            Return New Pages(Manager.Current).PolarisBuildPolarisQA.SilverlightApp
        End Get
    End Property

    ' Runs the class's steps (all, or the named ones) for each row of its data file; returns the
    ' runner's exit code and puts what it printed before the final page into output.
    Private Shared Function Run(className As String, ByRef output As String, ParamArray steps As String()) As Integer
        Dim args = New String() {Path.Combine(Bin, "App.dll"), className, Url, Path.Combine(Bin, "data", className & ".csv")}
        Dim writer As New StringWriter()
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(writer)
        Try
            Return ArtOfTest.Runner.Program.Main(args.Concat(steps).ToArray())
        Finally
            System.Console.SetOut(console)
            output = writer.ToString().Split(New String() {"Final page"}, StringSplitOptions.None)(0)
        End Try
    End Function

    Private Shared Sub RunPasses(className As String, ParamArray steps As String())
        Dim output As String = Nothing
        Assert.That(Run(className, output, steps), [Is].Zero, output)
    End Sub

    ' Runs the named steps on a copy of the page that change has altered, in a pages folder of its own.
    Private Shared Function RunOnVariant(change As Action(Of XDocument), className As String, ByRef output As String, ParamArray steps As String()) As Integer
        Dim page As XDocument = XDocument.Load(Path.Combine(Bin, "pages", "qa.example", "secure", "pages", "default.aspx"))
        change(page)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "qa.example", "secure", "pages"))
        page.Save(Path.Combine(folder, "qa.example", "secure", "pages", "default.aspx"))
        Dim pages As String = Environment.GetEnvironmentVariable("WEBAII_PAGES")
        Environment.SetEnvironmentVariable("WEBAII_PAGES", folder)
        Try
            Return Run(className, output, steps)
        Finally
            Environment.SetEnvironmentVariable("WEBAII_PAGES", pages)
            Directory.Delete(folder, True)
        End Try
    End Function

    Private Shared Function ByAutomationId(page As XDocument, id As String) As XElement
        Return page.Descendants().First(Function(e) CStr(e.Attribute("automationid")) = id)
    End Function

    <Test>
    Public Sub UserRoles_FillsRoleAndTicksPermissions()
        RunPasses("__UserRoles")
        Assert.That(App.TxtNameTextbox.Text, [Is].EqualTo("Advisers"))
        Assert.That(App.TxtDescriptionTextbox.Text, [Is].EqualTo("Student advisers"))
        Assert.That(App.Item6Checkbox.IsChecked, [Is].True)
        Assert.That(App.Item40Checkbox.IsChecked, [Is].True)
        ' The unguarded click toggles once a row: two rows leave the box as it was.
        Assert.That(App.Item1Checkbox.IsChecked, [Is].False)
    End Sub

    <Test>
    Public Sub Users_FillsUserWithPasswordAndLocation()
        RunPasses("__Users")
        Assert.That(App.TxtEmailTextbox.Text, [Is].EqualTo("jan@mail.example"))
        Assert.That(App.TxtPasswordPasswordbox.Password, [Is].EqualTo("Secret2"))
        Assert.That(App.TxtConfirmPassPasswordbox.Password, [Is].EqualTo("Secret2"))
        Assert.That(App.CboProgramLocationCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(4))
    End Sub

    <Test>
    Public Sub Fees_FillsFeeNameAndProgramType()
        RunPasses("__Fees")
        Assert.That(App.TxtNameTextbox.Text, [Is].EqualTo("Housing fee"))
        Assert.That(App.CboProgramTypeCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Programs_FillsProgramDatesAndBoxes()
        RunPasses("_1_Programs")
        Assert.That(App.Item2Textbox_1.Text, [Is].EqualTo("A semester in Warsaw"))
        Assert.That(App.TxtKeyWordTextbox.Text, [Is].EqualTo("Krakow"))
        Assert.That(App.Item1Datepicker.Find.ByName(Of DatePickerTextBox)("TextBox").Text, [Is].EqualTo("12/23/2010"))
        Assert.That(App.Item1Checkbox_0.IsChecked, [Is].True)
        Assert.That(App.ChkIsActiveCheckbox.IsChecked, [Is].True)
        Assert.That(App.CboProgramDirectorCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(9))
    End Sub

    <Test>
    Public Sub ProgramDetailsList_TypesLocationAndSearches()
        RunPasses("_2_Program_details_list")
        Assert.That(App.TxtLocationTextbox.Text, [Is].EqualTo("http://www.programs.example/"))
        Assert.That(App.TxtQuickSearchWatermarkedtextbox_0.CastAs(Of TextBox)().Text, [Is].EqualTo("KrakowWarsaw"))
    End Sub

    <Test>
    Public Sub Institutions_FillsAddressAndTicksBoxes()
        RunPasses("_3_Institutions")
        Assert.That(App.TxtCityTextbox.Text, [Is].EqualTo("Springfield"))
        Assert.That(App.CboAddressStateCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(18))
        Assert.That(App.Item0Checkbox.IsChecked, [Is].True)
        Assert.That(App.ChkSchoolCheckbox_0.IsChecked, [Is].True)
    End Sub

    ' The tree items have no selection getter in the stand-in; the selection is read from the page.
    <Test>
    Public Sub Templates_FillsFieldsAndSelectsTreeItems()
        RunPasses("_4_Templates")
        Assert.That(App.Item0Textbox_5.Text, [Is].EqualTo("Placement"))
        Assert.That(App.Item0Textbox_6.Text, [Is].EqualTo("Portrait"))
        Assert.That(App.CboFieldTypeCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(6))
        Assert.That(App.Item2Stringeditor.CastAs(Of TextBox)().Text, [Is].EqualTo("Please sign hereUpload your photoPlease sign hereUpload your photo"))
        For Each header In {"Link20101019", "Photo"}
            Assert.That(Manager.Current.ActiveBrowser.Find.ByExpression("XamlTag=radtreeviewitem", "header=" & header, "isselected=true"), [Is].Not.Null, header)
        Next
    End Sub

    <Test>
    Public Sub Student_SelectsSecondUserType()
        RunPasses("_5_Student")
        Assert.That(App.IcUserTypesCombobox.SelectedIndex, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ChangeReason_FillsReasonAndKeepsActive()
        RunPasses("__Change_Reason")
        Assert.That(App.TxtCodeTextbox.Text, [Is].EqualTo("TRF"))
        Assert.That(App.CboStatusCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(1))
        Assert.That(App.ChkIsActiveCheckbox.IsChecked, [Is].True)
    End Sub

    ' The last step reloads the start page, so the filled form is checked on a run without it.
    <Test>
    Public Sub Countries_FillsCountryThenReturnsToStartPage()
        RunPasses("__Countries", Enumerable.Range(0, 11).Select(Function(i) "_9Countries_CodedStep" & If(i = 0, "", CStr(i))).ToArray())
        Assert.That(App.Item0Textbox_4.Text, [Is].EqualTo("Czech Republic"))
        Assert.That(App.Item2Textbox_0.Text, [Is].EqualTo("AbrAbr"))
        Assert.That(App.ChkCountryOfBirthCheckbox.IsChecked, [Is].True)
        Assert.That(App.CboIsActiveCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(0))

        RunPasses("__Countries")
        Assert.That(Manager.Current.ActiveBrowser.Url, [Is].EqualTo(Url))
        Assert.That(App.Item0Textbox_4.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub Flags_FillsSecondValueIntoBothBoxes()
        RunPasses("__Flags")
        Assert.That(App.TxtNameTextbox.Text, [Is].EqualTo("Honors student"))
        Assert.That(App.TxtDescriptionTextbox.Text, [Is].EqualTo("Honors student"))
        Assert.That(App.ChkIsActiveCheckbox.IsChecked, [Is].True)
    End Sub

    <Test>
    Public Sub Seasons_FillsSeason()
        RunPasses("__Seasons")
        Assert.That(App.Item0Textbox.Text, [Is].EqualTo("Fall"))
        Assert.That(App.Item1Textbox.Text, [Is].EqualTo("September to December"))
        Assert.That(App.CboProgramTypeCieecombobox.CastAs(Of ComboBox)().SelectedIndex, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Statements_FillsTitleAndTypesStatement()
        RunPasses("__Statements")
        Assert.That(App.TxtTitleTextbox.Text, [Is].EqualTo("Goals"))
        Assert.That(App.CboProgramTypeCombobox.SelectedIndex, [Is].EqualTo(2))
        Assert.That(App.Item0Caret.CastAs(Of TextBox)().Text, Does.StartWith("Description: Occasionally"))
    End Sub

    ' The guarded tick leaves a ticked box ticked, ticks an unticked one, and fails on the third state.
    <TestCase("true", 0, True)>
    <TestCase("false", 0, True)>
    <TestCase("", 1, Nothing)>
    Public Sub GuardedTick_EndsTickedOrFailsOnThirdState(state As String, exitCode As Integer, ticked As Boolean?)
        Dim output As String = Nothing
        Dim code = RunOnVariant(Sub(page) ByAutomationId(page, "chkCountryOfBirth").SetAttributeValue("ischecked", state),
                                "__Countries", output, "_9Countries_CodedStep7")
        Assert.That(code, [Is].EqualTo(exitCode), output)
        Assert.That(App.ChkCountryOfBirthCheckbox.IsChecked, [Is].EqualTo(ticked))
        If exitCode = 1 Then Assert.That(output, Does.Contain("AssertException"))
    End Sub

    ' Typing goes in after the text already there; the location step clears its box first.
    <Test>
    Public Sub TypedText_FollowsExistingText()
        Dim output As String = Nothing
        Dim code = RunOnVariant(Sub(page)
                                    ByAutomationId(page, "txtQuickSearch").SetAttributeValue("text", "Find:")
                                    ByAutomationId(page, "txtLocation").SetAttributeValue("text", "old")
                                End Sub, "_2_Program_details_list", output)
        Assert.That(code, [Is].Zero, output)
        Assert.That(App.TxtQuickSearchWatermarkedtextbox_0.CastAs(Of TextBox)().Text, [Is].EqualTo("Find:KrakowWarsaw"))
        Assert.That(App.TxtLocationTextbox.Text, [Is].EqualTo("http://www.programs.example/"))
    End Sub

    ' The pane wait gives up after its 10 s when no pane is headed "Countries".
    <Test>
    Public Sub PaneWait_TimesOutWithoutCountriesPane()
        Dim output As String = Nothing
        Dim code = RunOnVariant(Sub(page) page.Descendants("radpane").First().SetAttributeValue("header", "Seasons"),
                                "__Countries", output, "_9Countries_CodedStep1")
        Assert.That(code, [Is].EqualTo(1), output)
        Assert.That(output, Does.Contain("TimeoutException"))
    End Sub

End Class
