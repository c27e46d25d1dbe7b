' Fills in a Silverlight program-entry form through WebAii coded steps, each method performing one
' action on one control. Every step reaches its control through the shared Pages property, which
' creates one page model per test instance from Manager.Current. Combo boxes get their selection
' set directly by index. Text boxes are filled either by assigning Text, with a bound data value
' or a fixed string, or by clearing them and simulating typing. Date pickers are filled through
' their inner text box. Checkbox steps click only when a box is unchecked and otherwise assert
' that it is checked.
Imports ArtOfTest.Common
Imports ArtOfTest.Common.UnitTesting
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution

Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii
Imports ArtOfTest.WebAii.Silverlight.UI

Public Class _1_Programs
    Inherits BaseWebAiiTest

#Region " Dynamic Pages "
    ''' <summary>
    ''' Cached page model; stays Nothing until Pages is first read.
    ''' </summary>
    Private _pages As Pages
    Public ReadOnly Property Pages() As Pages
        Get
            ' Built on first access and reused afterwards, so all steps in this instance share one
            ' Pages bound to the manager that was current at that moment.
            If _pages Is Nothing Then
                _pages = New Pages(Manager.Current)
            End If

            Return _pages
        End Get
    End Property
#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep()
        ' Assigning SelectedIndex through the ComboBox cast sets the choice directly rather than
        ' by mouse; 0 picks the first entry.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox)().SelectedIndex = 0
    End Sub

    <CodedStep("Open ComboBox 'CboProgramTypeCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep1()
        ' Index 1 picks the second entry, so the result depends on the order in which the
        ' application lists its program types.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramTypeCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 1
    End Sub

    <CodedStep("Type 'A short' into TxtNameTextbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep2()
        ' The value comes from the test's bound data under the key "shname". Assigning Text
        ' replaces the whole content without simulating keystrokes.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtNameTextbox.Text = Data("shname")
    End Sub

    <CodedStep("Type 'Along' into TxtLongNameTextbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep3()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtLongNameTextbox.Text = Data("lgname")
    End Sub

    <CodedStep("Type 'Descrptin' into Item2Textbox_1", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep4()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Textbox_1.Text = Data("Desc")
    End Sub

    <CodedStep("Type 'Abr' into TxtAbbreviationTextbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep5()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtAbbreviationTextbox.Text = Data("Abr")
    End Sub

    <CodedStep("Type 'http://www.programs.' into Item5Textbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep6()
        ' A literal rather than a data value, so every iteration writes the same address.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item5Textbox.Text = "http://www.programs.example/"
    End Sub

    <CodedStep("LeftClick on Item1Checkbox_0", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep8()
        ' Clicking only when unchecked makes the step idempotent: a box that is already ticked is
        ' not toggled off, and the Else branch records that state as an assertion instead.
        If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Checkbox_0.IsChecked = False Then
            ' Clicks 6 pixels right and 9 pixels down from the control's top-left corner with no
            ' modifier keys held.
            Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Checkbox_0.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Checkbox_0.IsChecked, "Property did not satisfy constraint")
        End If
    End Sub

    <CodedStep("LeftClick on Item2Checkbox_0", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep9()
        If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Checkbox_0.IsChecked = False Then
            Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Checkbox_0.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Checkbox_0.IsChecked, "Property did not satisfy constraint")
        End If
    End Sub

    <CodedStep("Open ComboBox 'CboSemesterCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep11()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboSemesterCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 0
    End Sub

    <CodedStep("Open ComboBox 'CboSessionCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep12()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboSessionCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 0
    End Sub

    <CodedStep("LeftClick on ChkIsActiveCheckbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep7()
        ' The first click always toggles the box, and the check below then forces it to end up
        ' ticked. If it started checked, the click clears it, IsChecked is False, and the second
        ' click re-ticks it. If it started unchecked, the click ticks it and the Else branch
        ' asserts.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 8, 6, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked = False Then
            Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked, "Property did not satisfy constraint")
        End If
    End Sub

    <CodedStep("Type 'Kr' into TxtKeyWordTextbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep10()
        ' Clearing first keeps TypeText from appending to leftover text. TypeText then sends real
        ' keystrokes, with 50 as the per-key timing argument.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtKeyWordTextbox.Text = ""
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtKeyWordTextbox.User.TypeText("Krakow", 50)
    End Sub

    <CodedStep("Set Item1Datepicker's text to 10", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep13()
        ' The picker's text is written through its inner DatePickerTextBox, located by the element
        ' name "TextBox". The string must be in the month/day/year form the picker parses.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Datepicker.Find.ByName(Of DatePickerTextBox)("TextBox").Text = "12/23/2010"
    End Sub

    <CodedStep("Open ComboBox 'CboProgramDirectorCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep15()
        ' Index 9 is the tenth entry, so the director list must hold at least ten items for this
        ' selection to exist.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramDirectorCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 9
    End Sub

    <CodedStep("Open ComboBox 'CboEnrollmentOfficerCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep16()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboEnrollmentOfficerCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 9
    End Sub

    <CodedStep("Open ComboBox 'CboPersonalStatementCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep17()
        ' Index 1 selects the second personal-statement option.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboPersonalStatementCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 1
    End Sub

    <CodedStep("Set Item0Datepicker's text to 09/01/2010", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep14()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Datepicker.Find.ByName(Of DatePickerTextBox)("TextBox").Text = "09/01/2010"
    End Sub

    <CodedStep("LeftClick on ChkIsActiveCheckbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep18()
        ' Same guard as the checkbox steps above, without the unconditional first click, so a
        ' ticked box is left as is.
        If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked = False Then
            Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked, "Property did not satisfy constraint")
        End If
    End Sub

    <CodedStep("LeftClick on ChkIsBillingReadyCheckbox", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep19()
        ' Ensures billing-ready ends up ticked, using the same click-if-unchecked, else-assert
        ' pattern.
        If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsBillingReadyCheckbox.IsChecked = False Then
            Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsBillingReadyCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsBillingReadyCheckbox.IsChecked, "Property did not satisfy constraint")
        End If
    End Sub

    <CodedStep("Open ComboBox 'CboProgramDirectorCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep20()
        ' Steps 20 to 22 repeat the selections of steps 15 to 17 with identical indices,
        ' re-applying them whenever they run.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramDirectorCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 9
    End Sub

    <CodedStep("Open ComboBox 'CboEnrollmentOfficerCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep21()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboEnrollmentOfficerCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 9
    End Sub

    <CodedStep("Open ComboBox 'CboPersonalStatementCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _11Programs_CodedStep22()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboPersonalStatementCieecombobox.CastAs(Of ComboBox)().SelectedIndex = 1
    End Sub
End Class
