' Drives a Silverlight country form through the WebAii page model. The steps select a combo box
' entry, wait for a tab and then a window to appear, and fill four text boxes. They then make sure
' three checkboxes are checked, set a second combo box, and finally send the browser to another
' page. The waits come before the typing steps, so the text boxes are only touched once the window
' reports it is open. All controls are reached through the shared, lazily built Pages object.
Option Strict Off
Imports Microsoft.VisualBasic
Imports System
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.Common
Imports ArtOfTest.Common.UnitTesting
Imports Telerik.WebAii.Controls.Xaml

Public Class __Countries
Inherits ArtOfTest.WebAii.Design.BaseWebAiiTest

#Region "Generated Code"

    Private _pages As Pages

    <DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Public ReadOnly Property Pages() As Pages
        Get
            If (_pages Is Nothing) Then
                ' Pages is created once on first use from Manager.Current, and every step in this
                ' class then works on the same page model.
                _pages = New Pages(Manager.Current)
            End If
            Return _pages
        End Get
    End Property

#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep()

        ' SelectedIndex is assigned directly, and 0 selects the first entry.
        Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("radtreeviewitem: item 'Countries' select action.", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep1()

        ' This blocks for up to 10000 ms (10 s) until the pane's tab text contains "Countries". The
        ' pane is cast to RadTabItem to read ItemText.
        Wait.For(Of RadPane)( _
            Function(pane As RadPane) CompareUtils.StringCompare(CType(pane, RadTabItem).ItemText, "Countries", StringCompareType.Contains), _
            Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Radpane, False, 10000)

    End Sub

    <CodedStep("radwindow (Wait for):  is open.", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep2()

        ' This waits up to 100000 ms (100 s), ten times the tab wait above, until the window
        ' reports IsOpen. False means the condition is not inverted. If the window never opens in
        ' time, the steps that type into it do not run against an open window.
        Wait.For(Of RadWindow)( _
            Function(window As RadWindow) window.IsOpen AndAlso window.IsOpen.Equals(True), _
            Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Multiselectboxextensionwindow, False, 100000)

    End Sub

    <CodedStep("Type 'Name' into Item0Textbox_4", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep3()

        ' Fills the field from the "lname" column of the current data row, unlike step 5, which
        ' types fixed text.
        Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_4.Text = Data("lname")

    End Sub

    <CodedStep("Type 'Short name' into Item1Textbox_1", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep4()

        Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Textbox_1.Text = Data("sname")

    End Sub

    <CodedStep("Type 'Abr' into Item2Textbox_0", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep5()

        ' Types the literal "Abr" as simulated keystrokes rather than setting Text, with 50 passed
        ' as the per-key time. The value is therefore the same for every data row.
        Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Textbox_0.User.TypeText("Abr", 50)

    End Sub

    <CodedStep("Type 'Description' into Item3Textbox_0", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep6()

        Pages.PolarisBuildPolarisQA.SilverlightApp.Item3Textbox_0.Text = Data("des")

    End Sub

    <CodedStep("LeftClick on ChkCountryOfBirthCheckbox", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep7()

        ' The click happens only when unchecked, so rerunning the step never unchecks the box. The
        ' click point is 6 by 9 pixels from the top-left corner, the same as the other two country
        ' checkboxes.
        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfBirthCheckbox.IsChecked = False) Then
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfBirthCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfBirthCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

    <CodedStep("LeftClick on ChkCountryOfResidenceCheckbox", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep8()

        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfResidenceCheckbox.IsChecked = False) Then
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfResidenceCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfResidenceCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

    <CodedStep("LeftClick on ChkCountryOfCitizenshipCheckbox", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep9()

        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfCitizenshipCheckbox.IsChecked = False) Then
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfCitizenshipCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkCountryOfCitizenshipCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

    <CodedStep("Open ComboBox 'CboIsActiveCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _9Countries_CodedStep10()

        ' The first entry (index 0) of the active-state combo box is chosen by direct assignment.
        Pages.PolarisBuildPolarisQA.SilverlightApp.CboIsActiveCieecombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Navigate to : 'http://qa.example/Public/Pages/Login.aspx?ReturnUrl=%2fSe" & _
            "cure%2fpages%2fdefault.aspx'")> _
    Public Sub _9Countries_CodedStep11()

        ' This step lacks RequiresSilverlight, since it only navigates the active browser to a
        ' fixed address.
        ActiveBrowser.NavigateTo("http://qa.example/secure/pages/default.aspx")

    End Sub

End Class
