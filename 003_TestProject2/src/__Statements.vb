' Fills a Silverlight statement form through the WebAii page model. Three combo boxes are set by
' index and the title comes from the current data row. A long fixed passage is then typed key by
' key into the description area. All controls come from the shared, lazily built Pages object.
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

Public Class __Statements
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
                ' The page model is built once from Manager.Current on first access and then
                ' reused.
                _pages = New Pages(Manager.Current)
            End If
            Return _pages
        End Get
    End Property

#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub _7Statements_CodedStep()

        Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Type 'Title' into TxtTitleTextbox", RequiresSilverlight:=True)> _
    Public Sub _7Statements_CodedStep1()

        ' The title box gets the "name" column of the current data row.
        Pages.PolarisBuildPolarisQA.SilverlightApp.TxtTitleTextbox.Text = Data("name")

    End Sub

    <CodedStep("Open ComboBox 'CboProgramTypeCombobox'.", RequiresSilverlight:=True)> _
    Public Sub _7Statements_CodedStep2()

        ' Index 2 selects the third program type by direct assignment rather than through the
        ' drop-down.
        Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramTypeCombobox.CastAs(Of ComboBox).SelectedIndex = 2

    End Sub

    <CodedStep("Open ComboBox 'CboIsActiveCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub _7Statements_CodedStep3()

        Pages.PolarisBuildPolarisQA.SilverlightApp.CboIsActiveCieecombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Type 'Description' into Item0Caret", RequiresSilverlight:=True)> _
    Public Sub _7Statements_CodedStep4()

        ' Fixed text is typed as simulated keystrokes with 25 passed as the per-key time. Because
        ' the text is long, this step takes far longer than the Text assignments used elsewhere.
        Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Caret.User.TypeText("Description: Occasionally, on very complex web pages, I have n" & _
                "oticed that sometimes you need to move the mouse away from the element, then back" & _
                " again for the tool to correctly recognize the element under the mouse. It is an" & _
                " area we are aware of and working to improve upon", 25)

    End Sub

End Class
