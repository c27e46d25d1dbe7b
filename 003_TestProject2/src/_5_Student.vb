Imports ArtOfTest.WebAii
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.UI
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.WebAii.Controls.Xaml
Imports ArtOfTest.WebAii.Controls.Xaml.Telerik
Imports ArtOfTest.WebAii.Win
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.ApplicationModels.Blogs
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports ArtOfTest.WebAii.TestTemplates
Imports ArtOfTest.Common.UnitTesting
Imports ArtOfTest.WebAii.CustomObjectModel

''' <summary>
''' Selects the second entry of the user-type combobox in a Silverlight application, as one step of
''' a recorded web test, by reaching the control through a page object model.
''' </summary>
Public Class _5_Student
	Inherits BaseWebAiiTest

	Private _pages As Pages

	Public Sub New()
	End Sub

	Public ReadOnly Property Pages() As Pages
		Get
			' Pages is built on first access from the current test manager and then reused, so
			' every step in this test instance shares one object model.
			If (_pages Is Nothing) Then
				_pages = New Pages(Manager.Current)
			End If
			Return _pages
		End Get
	End Property

	''' <summary>
	''' RequiresSilverlight makes the runner treat this step as needing the Silverlight application.
	''' </summary>
	<CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:= True)>
	Public Sub _15Student_CodedStep()
			' Index 1 here differs from the other steps, which pick index 0 in this combobox.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox)().SelectedIndex = 1
	End Sub
End Class
