' Drives a template-building form in a Silverlight app through WebAii coded steps. The steps first
' pick a user type, functional unit type and program type, and fill three text boxes from the
' test's bound data. They then add several fields. For each field a CboFieldTypeCieecombobox index
' is chosen, and then Item0Textbox_6 and the ItemNStringeditor controls are filled. The same text
' box and editors are reused after each type change, so every value lands in whichever field the
' latest selection produced, and the steps must run in this order. Text comes from three sources:
' Data lookups, literal keystrokes sent through User.TypeText, and fixed combo indexes. The last
' two steps select items in a tree.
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

Public Class _4_Templates
	Inherits BaseWebAiiTest

	''' <summary>
	''' Cached page model, created on the first read of the Pages property.
	''' </summary>
	Private _pages As Pages

	Public Sub New()
	End Sub

	Public ReadOnly Property Pages() As Pages
		Get
			' The page model is created lazily from Manager.Current when a step first needs it.
			' After that every step reuses the same instance.
			If (_pages Is Nothing) Then
				_pages = New Pages(Manager.Current)
			End If
			Return _pages
		End Get
	End Property

	<CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep()
			' Index 0 picks the first user type by position. The institutions test sets this same
			' combo the same way.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox)().SelectedIndex = 0
	End Sub
	
	<CodedStep("Open ComboBox 'CboFunctionalUnitTypeCombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep1()
			' Indexes here are positions. If the unit or program type lists are reordered, a
			' different item is selected without any error.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboFunctionalUnitTypeCombobox.CastAs(Of ComboBox)().SelectedIndex = 3
	End Sub
	
	<CodedStep("Open ComboBox 'CboProgramTypeCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep2()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboProgramTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 1
	End Sub
	
	<CodedStep("Type 'Nema' into Item0Textbox_5", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep3()
			' The text comes from Data under the key "name", not from the literal in the step
			' title, so the bound data decides what is entered.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_5.Text = Data("name")
	End Sub
	
	<CodedStep("Type 'Label' into Item1Textbox_2", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep4()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Textbox_2.Text = Data("cod")
	End Sub
	
	<CodedStep("Type 'Description' into Item2Textbox_2", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep5()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Textbox_2.Text = Data("des")
	End Sub
	
	<CodedStep("Open ComboBox 'CboCompletionApplicationStatusCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep6()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboCompletionApplicationStatusCieecombobox.CastAs(Of ComboBox).SelectedIndex = 3
	End Sub
	
	<CodedStep("Open ComboBox 'CboFieldTypeCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep7()
			' This is the first of four field-type selections, using indexes 1, 2, 3 and 6. The
			' steps after each one fill Item0Textbox_6 and the editors for that type.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboFieldTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 1
	End Sub
	
	<CodedStep("Type 'Link' into Item0Textbox_6", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep8()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_6.Text = Data("link")
	End Sub
	
	<CodedStep("Open ComboBox 'CboFieldTypeCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep9()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboFieldTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 2
	End Sub
	
	<CodedStep("Type 'Mail to addres' into Item0Textbox_6", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep10()
			' This is the same text box the link step filled. It now receives the value bound to
			' "Mail", after the type was changed to index 2.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_6.Text = Data("Mail")
	End Sub
	
	<CodedStep("Type 'Please mail to ss' into Item0Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep11()
			' User.TypeText sends simulated keystrokes, with 50 as its per-key timing argument,
			' rather than setting a property. The string editors are filled this way, unlike the
			' text boxes.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Stringeditor.User.TypeText("Please mail to the following address", 50)
	End Sub
	
	<CodedStep("Type 'Here should be the address' into Item1Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep12()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Stringeditor.User.TypeText("This is the address", 50)
	End Sub
	
	<CodedStep("Open ComboBox 'CboPropertyEditorCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep13()
			' Selects the property editor, then the country, then the state, each by fixed
			' position. The country is chosen before the state.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboPropertyEditorCieecombobox.CastAs(Of ComboBox).SelectedIndex = 0
	End Sub
	
	<CodedStep("Open ComboBox 'CboAddressCountryCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep14()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboAddressCountryCieecombobox.CastAs(Of ComboBox).SelectedIndex = 1
	End Sub
	
	<CodedStep("Open ComboBox 'CboAddressStateCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep15()
			' Index 18 is the same state position used in the institutions test.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboAddressStateCieecombobox.CastAs(Of ComboBox).SelectedIndex = 18
	End Sub
	
	<CodedStep("Open ComboBox 'CboFieldTypeCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep16()
			' Index 3 is followed by four entries for this field: the bound "signat" name and
			' three typed editor values.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboFieldTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 3
	End Sub
	
	<CodedStep("Type 'Electrinic signature' into Item0Textbox_6", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep17()
			' Overwrites Item0Textbox_6 a third time, now with the value bound to "signat".
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_6.Text = Data("signat")
	End Sub
	
	<CodedStep("Type 'http://' into Item1Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep18()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Stringeditor.User.TypeText("http://quadezo.org/sign", 50)
	End Sub
	
	<CodedStep("Type 'Please sign ' into Item2Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep19()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Stringeditor.User.TypeText("Please sign here", 50)
	End Sub
	
	<CodedStep("Type 'This is an electric sinignatmure f' into Item3Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep20()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item3Stringeditor.User.TypeText("This is an electric sinignature task", 50)
	End Sub
	
	<CodedStep("Open ComboBox 'CboFieldTypeCieecombobox'.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep21()
			' Index 6 starts the last field group. The photo name and three editor texts follow in
			' the same order as the previous group.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.CboFieldTypeCieecombobox.CastAs(Of ComboBox).SelectedIndex = 6
	End Sub
	
	<CodedStep("Type 'Photo' into Item0Textbox_6", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep22()
			' Uses the value bound to "photo".
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item0Textbox_6.Text = Data("photo")
	End Sub
	
	<CodedStep("Type 'http://quadezo.org' into Item1Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep23()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item1Stringeditor.User.TypeText("http://quadezo.org/photo/", 50)
	End Sub
	
	<CodedStep("Type 'Upload your photo' into Item2Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep24()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item2Stringeditor.User.TypeText("Upload your photo", 50)
	End Sub
	
	<CodedStep("Type 'Plrase include nie photo' into Item3Stringeditor", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep25()
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item3Stringeditor.User.TypeText("Please, include a nice photo", 50)
	End Sub
	
	<CodedStep("radtreeviewitem: item 'Link20101019' select action.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep26()
			' Calls Select() on the tree item directly instead of clicking it. The item is reached
			' through its page-model member, whatever text it currently shows.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item3Radtreeviewitem_0.Select()
	End Sub
	
	<CodedStep("radtreeviewitem: item 'Photo' select action.", RequiresSilverlight:= True)>
	Public Sub _14Templates_CodedStep27()
			' Final step. It selects a second tree item the same way, and that item is the tree's
			' selection when the test ends.
			Me.Pages.PolarisBuildPolarisQA.SilverlightApp.Item5Radtreeviewitem_0.Select()
	End Sub
End Class
