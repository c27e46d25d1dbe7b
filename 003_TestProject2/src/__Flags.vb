' Fills a Silverlight flag form twice through the WebAii page model. The first pass selects the
' first user type, ensures the active checkbox is checked, and copies the "first" and "second"
' data columns into the name and description boxes. The second pass checks the active box again
' and overwrites both boxes with the "second" column. Because the later steps overwrite the same
' fields, their relative order decides what the form finally holds.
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

Public Class __Flags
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
                ' The page model is created on first read from Manager.Current and reused by every
                ' later step.
                _pages = New Pages(Manager.Current)
            End If
            Return _pages
        End Get
    End Property

#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep()

        Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("LeftClick on ChkIsActiveCheckbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep1()

        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked = False) Then
            ' The click happens only when unchecked, so an already checked box stays checked. This
            ' form clicks 28 by 9 pixels from the top-left corner, further right than the 6-pixel
            ' offset used by the other forms.
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 28, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

    <CodedStep("Type 'Name' into TxtNameTextbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep2()

        ' The "first" column of the current data row goes into the name box.
        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtNameTextbox.Text = Data("first")

    End Sub

    <CodedStep("Type 'Desc' into TxtDescriptionTextbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep3()

        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtDescriptionTextbox.Text = Data("second")

    End Sub

    <CodedStep("LeftClick on ChkIsActiveCheckbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep4()

        ' The same check-or-click logic is repeated before the second pass, so the box is again
        ' guaranteed checked even if something cleared it in between.
        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked = False) Then
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 28, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

    <CodedStep("Type 'second' into TxtNameTextbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep5()

        ' The name box is overwritten with the "second" column, replacing the value from step 2.
        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtNameTextbox.Text = Data("second")

    End Sub

    <CodedStep("Type 'secinr' into TxtDescriptionTextbox", RequiresSilverlight:=True)> _
    Public Sub Flag_CodedStep6()

        ' The description box also receives the "second" column, so after this step both boxes
        ' hold the same text.
        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtDescriptionTextbox.Text = Data("second")

    End Sub

End Class
