' Fills a Silverlight season form through the WebAii page model. Three combo boxes are set by
' index, then a name and a description are copied from the current data row. Every control is
' reached through the one lazily built Pages object.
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

Public Class __Seasons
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
                ' Created on first use from Manager.Current rather than in the constructor, then
                ' reused for all steps.
                _pages = New Pages(Manager.Current)
            End If
            Return _pages
        End Get
    End Property

#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub Seasons_CodedStep()

        Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Open ComboBox 'CboIsActiveCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub Seasons_CodedStep1()

        Pages.PolarisBuildPolarisQA.SilverlightApp.CboIsActiveCieecombobox.CastAs(Of ComboBox).SelectedIndex = 0

    End Sub

    <CodedStep("Open ComboBox 'CboProgramTypeCieecombobox'.", RequiresSilverlight:=True)> _
    Public Sub Seasons_CodedStep2()

        ' Index 1 picks the second program type, while the other combo boxes here take their first
        ' entry.
        Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 1

    End Sub

    <CodedStep("Type 'Season' into Item0Textbox", RequiresSilverlight:=True)> _
    Public Sub Seasons_CodedStep3()

        ' Copies the "nome" column of the current data row; step 4 reads "des" the same way.
        Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox.Text = Data("nome")

    End Sub

    <CodedStep("Type 'Description' into Item1Textbox", RequiresSilverlight:=True)> _
    Public Sub Seasons_CodedStep4()

        Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Textbox.Text = Data("des")

    End Sub

End Class
