' Fills in a Silverlight form through the WebAii page model, one control per coded step. Each step
' picks a combo box entry by index, copies a data-row value into a text box, or makes sure a
' checkbox ends up checked. Every step reaches its control through the lazily built Pages object.
' Beyond that object the steps share no state, so each needs only the form to be open.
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

Public Class __Change_Reason
Inherits ArtOfTest.WebAii.Design.BaseWebAiiTest

#Region "Generated Code"

    Private _pages As Pages

    <DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Public ReadOnly Property Pages() As Pages
        Get
            ' Pages is built on first access rather than in the constructor, so Manager.Current is
            ' read only when a step runs; later reads reuse the same object.
            If (_pages Is Nothing) Then
                _pages = New Pages(Manager.Current)
            End If
            Return _pages
        End Get
    End Property

#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep()

        ' SelectedIndex is set directly instead of clicking through the drop-down, and 0 picks the
        ' first entry.
        Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Open ComboBox 'CboStatusCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep1()

        Pages.PolarisBuildPolarisQA.SilverlightApp.CboStatusCieecombobox.CastAs(Of ComboBox).SelectedIndex = 1

    End Sub

    <CodedStep("Open ComboBox 'CboBasedOnCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep2()

        Pages.PolarisBuildPolarisQA.SilverlightApp.CboBasedOnCieecombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Type 'Name' into TxtNameTextbox", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep3()

        ' Data returns the named column of the current data row, here "nome", so each row can
        ' supply its own value.
        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtNameTextbox.Text = Data("nome")

    End Sub

    <CodedStep("Type 'Code' into TxtCodeTextbox", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep4()

        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtCodeTextbox.Text = Data("cod")

    End Sub

    <CodedStep("Type 'Description' into TxtDescriptionTextbox", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep5()

        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtDescriptionTextbox.Text = Data("des")

    End Sub

    <CodedStep("Verify ChkIsActiveCheckbox's checked state is Checked", RequiresSilverlight:=True)> _
    Public Sub Change_Reason_CodedStep6()

        ' The click happens only when the box is unchecked, so an already checked box is not
        ' toggled off. The click lands 6 pixels right of and 9 pixels below the top-left corner.
        ' Either branch should leave the box checked.
        If (Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked = False) Then
            Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.User.Click(MouseClickType.LeftClick, 6, 9, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, System.Windows.Forms.Keys.None)
        Else
            Assert.AreEqual(True, Pages.PolarisBuildPolarisQA.SilverlightApp.ChkIsActiveCheckbox.IsChecked, "Property did not satisfy constraint")
        End If

    End Sub

End Class
