' Drives an institution form in a Silverlight app through WebAii coded steps. Each public method
' is one recorded step, named in its CodedStep attribute, and acts on one control reached through
' the shared Pages object. The steps keep no state of their own apart from that cached Pages
' instance. Each step expects its control to be on screen already, so the order of the surrounding
' test matters. Combo boxes are set by index and text boxes by assigning Text directly. Checkboxes
' are clicked only while unchecked, so running a step again never turns a box back off.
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

Public Class _3_Institutions
	Inherits BaseWebAiiTest

	''' <summary>
	''' Cached page model. It stays Nothing until the Pages property is first read.
	''' </summary>
	Private _pages As Pages

	Public Sub New()
	End Sub

	Public ReadOnly Property Pages() As Pages
		Get
			' The page model is built on first use from Manager.Current rather than in the
			' constructor, so it binds to the manager that is active when a step runs. Later reads
			' return the same object to every step.
			If (_pages Is Nothing) Then
				_pages = New Pages(Manager.Current)
			End If
			Return _pages
		End Get
	End Property

	<CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep()
			' Sets SelectedIndex on the ComboBox cast instead of opening the drop-down. Index 0
			' picks whatever item is first, so reordering the list changes what is chosen.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox)().SelectedIndex = 0
	End Sub
	
	<CodedStep("LeftClick on Item0Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep1()
			' A click toggles the box, so the click is guarded. An unchecked box gets exactly one
			' click. A box that is already checked is not clicked and is only asserted, which
			' makes the step repeatable.
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("Type '12 Sample street' into TxtAddressLine1Textbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep2()
			' Assigning Text replaces any existing content in one move, with no simulated
			' keystrokes.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtAddressLine1Textbox.Text = "12 Sample street"
	End Sub
	
	<CodedStep("Type '99999' into TxtPostalCodeTextbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep3()
			' Fixed literal. The three address text steps each set a separate field and do not
			' read one another's values.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtPostalCodeTextbox.Text = "99999"
	End Sub
	
	<CodedStep("Type 'Springfield' into TxtCityTextbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep4()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtCityTextbox.Text = "Springfield"
	End Sub
	
	<CodedStep("Open ComboBox 'CboAddressStateCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep5()
			' Index 18 is a position in the list, not a lookup by text, so it selects the same
			' entry only while the list keeps its order. The templates test uses the same index
			' for this combo.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboAddressStateCieecombobox.CastAs(Of ComboBox).SelectedIndex = 18
	End Sub
	
	<CodedStep("LeftClick on ChkManageProgramsCheckbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep6()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageProgramsCheckbox.IsChecked = false Then
				' Same check-then-click guard as the Item0 step. The Item18 to Item23 steps that
				' follow repeat it, one checkbox per method, so each box has its own step.
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageProgramsCheckbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageProgramsCheckbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item18Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep7()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item18Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item18Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item18Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item19Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep8()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item19Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item19Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item19Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item20Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep9()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item20Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item20Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item20Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item21Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep10()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item21Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item21Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item21Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item22Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep11()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item22Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item22Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item22Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on Item23Checkbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep12()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item23Checkbox.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item23Checkbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item23Checkbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on ChkManageBillingCheckbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep13()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageBillingCheckbox.IsChecked = false Then
				' The billing box uses the same guard, so a box checked by an earlier run stays
				' checked.
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageBillingCheckbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkManageBillingCheckbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on ChkSchoolCheckbox", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep14()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox.IsChecked = false Then
				' ChkSchoolCheckbox and ChkSchoolCheckbox_0 are separate members of the page
				' model, each with its own step, and both must be present for the two steps to
				' pass.
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
	
	<CodedStep("LeftClick on ChkSchoolCheckbox_0", RequiresSilverlight:= True)>
	Public Sub _13Institutions_CodedStep15()
			If Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox_0.IsChecked = false Then
				Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox_0.User.Click
			Else
				Assert.AreEqual( True, Me.Pages.PolarisBuildPolarisQA.SilverlightApp.ChkSchoolCheckbox_0.IsChecked, "Property did not satisfy constraint")
			End If
	End Sub
End Class
