' Exposes typed locators for elements of a Silverlight application hosted in a web page. Test
' steps use them to find check boxes, buttons, text boxes, tab items, tree view items and other
' XAML elements by a stored find expression. Each read-only property passes a string array to the
' inherited Get(Of T) of its nested container and returns the element as T. No property keeps a
' field, so every read calls Get again. Three find styles appear: a full XamlPath from the root
' canvas, attribute clauses such as AutomationId with XamlTag, and chained expressions whose
' clauses before "|" pick an anchor from which the XamlPath after it is followed.
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports Telerik.WebAii.Controls.Xaml
Imports Telerik.WebAii.Controls.Xaml.Extensions


Partial Public Class Pages

	
	Partial Public Class PolarisBuildPolarisQAPage
		Inherits ArtOfTest.WebAii.TestTemplates.HtmlElementContainer
		
		Partial Public Class SilverlightAppElement
			Inherits ArtOfTest.WebAii.TestTemplates.XamlElementContainer

	#Region "Item21Checkbox"
		''' <summary>
	''' Locator for Item21Checkbox
	''' </summary>
		Public ReadOnly Property Item21Checkbox As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' New String(0) holds one string, because VB sizes arrays by upper bound, and that
				' string is an absolute XamlPath from canvas[0] down through the wizard and the
				' chkSeasons items control. Indexes are zero-based positions among same-tag
				' siblings, so contentpresenter[3] is the fourth presenter in wpPanel. Item22 and
				' Item23 differ only in using 4 and 5.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domesticinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresenter[0]/wrappanel[name=wpPanel]/contentpresenter[3]/checkbox[0]"})
			End Get
		End Property
	#End Region

	#Region "Item22Checkbox"
		''' <summary>
	''' Locator for Item22Checkbox
	''' </summary>
		Public ReadOnly Property Item22Checkbox As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' Same path as Item21Checkbox, but contentpresenter[4] selects the fifth item in
				' wpPanel. Inserting or removing an earlier item in the chkSeasons list shifts
				' which check box each of these three properties returns.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domesticinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresenter[0]/wrappanel[name=wpPanel]/contentpresenter[4]/checkbox[0]"})
			End Get
		End Property
	#End Region

	#Region "Item23Checkbox"
		''' <summary>
	''' Locator for Item23Checkbox
	''' </summary>
		Public ReadOnly Property Item23Checkbox As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' Uses contentpresenter[5], the sixth item. Every unnamed numeric level on the
				' way, such as grid[3] and grid[2], must also keep its position for the match to
				' land on the same check box.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domesticinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresenter[0]/wrappanel[name=wpPanel]/contentpresenter[5]/checkbox[0]"})
			End Get
		End Property
	#End Region

	#Region "ChkManageBillingCheckbox"
		''' <summary>
	''' Locator for ChkManageBillingCheckbox
	''' </summary>
		Public ReadOnly Property ChkManageBillingCheckbox As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' New String(1) makes two clauses, and both must hold: the automation id must be
				' chkManageBilling and the tag must be checkbox. No tree position is involved, so
				' layout changes around the element do not change what matches.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(1) {"AutomationId=chkManageBilling", "XamlTag=checkbox"})
			End Get
		End Property
	#End Region

	#Region "ChkSchoolCheckbox"
		''' <summary>
	''' Locator for ChkSchoolCheckbox
	''' </summary>
		Public ReadOnly Property ChkSchoolCheckbox As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' Absolute path into the dgDomesticInstitutionsBilling data grid.
				' datagridrowpresenter[0] selects the first row presenter and
				' datagridcellpresenter[2] its third cell, ending at the check box with automation
				' id chkSchool. Because chkSchool appears at the same place in each row, the row
				' index is what separates these locators.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domesticinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitutionsBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[0]/grid[name=Root]/datagridcellspanel[name=Cells]/datagridcellpresenter[2]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[automationid=chkSchool]"})
			End Get
		End Property
	#End Region

	#Region "ChkSchoolCheckbox_0"
		''' <summary>
	''' Locator for ChkSchoolCheckbox_0
	''' </summary>
		Public ReadOnly Property ChkSchoolCheckbox_0 As ArtOfTest.WebAii.Silverlight.UI.CheckBox
			Get
				' Identical to ChkSchoolCheckbox except for datagridrowpresenter[4], the fifth row
				' presenter. The index is a position in the visual tree, not a key of the data
				' shown in that row.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domesticinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitutionsBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[4]/grid[name=Root]/datagridcellspanel[name=Cells]/datagridcellpresenter[2]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[automationid=chkSchool]"})
			End Get
		End Property
	#End Region

	#Region "Item9Radtreeviewitem"
		''' <summary>
	''' Locator for Item9Radtreeviewitem
	''' </summary>
		Public ReadOnly Property Item9Radtreeviewitem As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
			Get
				' New String(3) holds four strings. A scrollviewer with automation id ScrollViewer
				' is found first, then the XamlPath after "|" is followed from it to
				' radtreeviewitem[9], the tenth tree item in its treeviewpanel.
				Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String(3){"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[9]"})
			End Get
		End Property
	#End Region


	#Region "Item185Border"
		''' <summary>
	''' Locator for Item185Border
	''' </summary>
		Public ReadOnly Property Item185Border As ArtOfTest.WebAii.Silverlight.UI.Border
			Get
				' The anchor is a border named BorderLayer1. The relative path then goes down
				' through functionalunittypeslist and functionalunitworkspace to the first inner
				' border. It starts at contentpresenter[0] under that anchor, not at the canvas
				' root.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)(New String(3){"XamlTag=border", "name=BorderLayer1", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=ContentElement]/functionalunittypeslist[0]/functionalunitworkspace[0]/grid[0]/grid[0]/border[0]"})
			End Get
		End Property
	#End Region

	#Region "Item291Grid"
		''' <summary>
	''' Locator for Item291Grid
	''' </summary>
		Public ReadOnly Property Item291Grid As ArtOfTest.WebAii.Silverlight.UI.Grid
			Get
				' Anchored at a c1itemscontrol named listItems, this returns the first grid inside
				' the expander of the first content presenter. Because every index on the path is
				' [0], only the first list entry is reached.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Grid)(New String(3){"XamlTag=c1itemscontrol", "name=listItems", "|", "XamlPath=/itemspresenter[0]/stackpanel[0]/contentpresenter[0]/expander[0]/grid[0]"})
			End Get
		End Property
	#End Region

	#Region "Item234Grid"
		''' <summary>
	''' Locator for Item234Grid
	''' </summary>
		Public ReadOnly Property Item234Grid As ArtOfTest.WebAii.Silverlight.UI.Grid
			Get
				' Anchored at the contentpresenter ContentTop, the path enters the first
				' radtreeview's template and stops at the grid inside its ScrollViewer. Many
				' locators here share this ContentTop anchor, so they resolve inside whatever
				' content is placed there when they are read.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Grid)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/radtreeview[0]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_23"
		''' <summary>
	''' Locator for BtnHostButton_23
	''' </summary>
		Public ReadOnly Property BtnHostButton_23 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' Anchored at the grdToolbar grid, this returns the btnHost button inside the
				' first toolbarbutton. The numeric suffixes only keep same-named properties apart:
				' BtnHostButton_23 through _28 each reach a btnHost button through a different
				' host.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(3){"XamlTag=grid", "name=grdToolbar", "|", "XamlPath=/stackpanel[0]/contentcontrol[0]/contentpresenter[0]/stackpanel[0]/toolbarbutton[0]/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_24"
		''' <summary>
	''' Locator for BtnHostButton_24
	''' </summary>
		Public ReadOnly Property BtnHostButton_24 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' The anchor is the toolbarbutton btnNewFunctionalUnitInstance, and the short
				' relative path border[0]/button[automationid=btnHost] reaches its inner button.
				' The anchor is picked by id, so its position in the toolbar does not affect the
				' match.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(3){"XamlTag=toolbarbutton", "automationid=btnNewFunctionalUnitInstance", "|", "XamlPath=/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "Item4Radiobutton"
		''' <summary>
	''' Locator for Item4Radiobutton
	''' </summary>
		Public ReadOnly Property Item4Radiobutton As ArtOfTest.WebAii.Silverlight.UI.RadioButton
			Get
				' From ContentTop into grdSetup, informationcontrol[2] is the third information
				' control and radiobutton[0] is the first button of its booleanradiobuttonlist.
				' Reaching the other option means changing only the last index, for example to
				' radiobutton[1] for the second button.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.RadioButton)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[name=grdSetup]/informationcontrol[2]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/booleanradiobuttonlist[0]/radiobutton[0]"})
			End Get
		End Property
	#End Region

	#Region "BackgroundBorder"
		''' <summary>
	''' Locator for BackgroundBorder
	''' </summary>
		Public ReadOnly Property BackgroundBorder As ArtOfTest.WebAii.Silverlight.UI.Border
			Get
				' An absolute path under multiselectboxextensionwindow rather than
				' functionsetcontrolwindow. It ends at the border named Background in the first
				' column header of the dgItems grid, so it can match only while that window is in
				' the tree.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)(New String(0) {"XamlPath=/canvas[0]/multiselectboxextensionwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/grid[0]/grid[0]/c1datagrid[name=dgItems]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid[name=Root]/datagridcolumnsheaderpanel[name=ColumnsHeader]/datagridcolumnheaderpresenter[0]/grid[name=RootElement]/border[name=Background]"})
			End Get
		End Property
	#End Region

	#Region "SubmittedTextblock"
		''' <summary>
	''' Locator for SubmittedTextblock
	''' </summary>
		Public ReadOnly Property SubmittedTextblock As ArtOfTest.WebAii.Silverlight.UI.TextBlock
			Get
				' Matches by visible text: a textblock whose text content is Submitted. The
				' expression itself does not say which one is meant when several textblocks show
				' that text.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String(1){"TextContent=Submitted", "XamlTag=textblock"})
			End Get
		End Property
	#End Region

	#Region "LayoutRootGrid_1"
		''' <summary>
	''' Locator for LayoutRootGrid_1
	''' </summary>
		Public ReadOnly Property LayoutRootGrid_1 As ArtOfTest.WebAii.Silverlight.UI.Grid
			Get
				' Absolute path to the grid named LayoutRoot of the functionalunitedit in the
				' window's ContentElement. The _1 suffix sets it apart from other LayoutRoot
				' locators in the class.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Grid)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/functionalunitedit[0]/grid[name=LayoutRoot]"})
			End Get
		End Property
	#End Region

	#Region "TabMainTabControlTabcontrol"
		''' <summary>
	''' Locator for TabMainTabControlTabcontrol
	''' </summary>
		Public ReadOnly Property TabMainTabControlTabcontrol As ArtOfTest.WebAii.Silverlight.UI.TabControl
			Get
				' Located only by automation id tabMainTabControl and tag tabcontrol, with no
				' path, so it matches wherever the tab control sits in the tree.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TabControl)(New String(1){"AutomationId=tabMainTabControl", "XamlTag=tabcontrol"})
			End Get
		End Property
	#End Region

	#Region "TabInstructionsTabitem"
		''' <summary>
	''' Locator for TabInstructionsTabitem
	''' </summary>
		Public ReadOnly Property TabInstructionsTabitem As ArtOfTest.WebAii.Silverlight.UI.TabItem
			Get
				' The tab item is found by automation id tabInstructions. Like the other tab
				' locators in this class, it does not use an index under tabMainTabControl, so tab
				' order does not change the match.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TabItem)(New String(1){"AutomationId=tabInstructions", "XamlTag=tabitem"})
			End Get
		End Property
	#End Region

	#Region "Item0Caret_0"
		''' <summary>
	''' Locator for Item0Caret_0
	''' </summary>
		Public ReadOnly Property Item0Caret_0 As ArtOfTest.WebAii.Silverlight.FrameworkElement
			Get
				' Chained from ContentTop through the instructioneditor ieEditor and the
				' radrichtextbox rtbText down to caret[0] inside uilayer[1], the second uilayer
				' under canvas[0]. The result is returned as a plain FrameworkElement.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/instructioneditor[name=ieEditor]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotify]/contentpresenter[0]/genericvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/cieerichtextbox[name=rtbInstructions]/border[0]/grid[0]/radrichtextbox[name=rtbText]/border[0]/grid[0]/contentcontrol[name=ViewPresenter]/contentpresenter[0]/documentweblayoutpresenter[0]/border[0]/grid[0]/contentpresenter[0]/canvas[0]/uilayer[1]/contentpresenter[0]/canvas[0]/caret[0]"})
			End Get
		End Property
	#End Region

	#Region "TabFieldsTabitem"
		''' <summary>
	''' Locator for TabFieldsTabitem
	''' </summary>
		Public ReadOnly Property TabFieldsTabitem As ArtOfTest.WebAii.Silverlight.UI.TabItem
			Get
				' The tabFields tab item, matched by automation id and tag in the same two-clause
				' form as the other tabs.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TabItem)(New String(1){"AutomationId=tabFields", "XamlTag=tabitem"})
			End Get
		End Property
	#End Region

	#Region "Item112Border"
		''' <summary>
	''' Locator for Item112Border
	''' </summary>
		Public ReadOnly Property Item112Border As ArtOfTest.WebAii.Silverlight.UI.Border
			Get
				' Anchored at the grid TemplateTop, the relative XamlPath /border[0] returns its
				' first border child. This is the shortest chained path in the class.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)(New String(3){"XamlTag=grid", "name=TemplateTop", "|", "XamlPath=/border[0]"})
			End Get
		End Property
	#End Region

	#Region "TabTasksTabitem"
		''' <summary>
	''' Locator for TabTasksTabitem
	''' </summary>
		Public ReadOnly Property TabTasksTabitem As ArtOfTest.WebAii.Silverlight.UI.TabItem
			Get
				' The tabTasks tab item, using the same id-plus-tag pattern as tabInstructions and
				' tabFields.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TabItem)(New String(1){"AutomationId=tabTasks", "XamlTag=tabitem"})
			End Get
		End Property
	#End Region

	#Region "BtnNewItemButton"
		''' <summary>
	''' Locator for BtnNewItemButton
	''' </summary>
		Public ReadOnly Property BtnNewItemButton As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' Button with automation id btnNewItem. If more than one element with that id and
				' tag is in the tree, the expression alone does not choose between them.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(1){"AutomationId=btnNewItem", "XamlTag=button"})
			End Get
		End Property
	#End Region

	#Region "Item1Stringeditor"
		''' <summary>
	''' Locator for Item1Stringeditor
	''' </summary>
		Public ReadOnly Property Item1Stringeditor As ArtOfTest.WebAii.Silverlight.FrameworkElement
			Get
				' From ContentTop through the c1propertygrid's Properties items control,
				' propertybox[1] picks the second property row and ends at its stringeditor under
				' nullablestringeditor. Item2 and Item3 change only this index, to 2 and 3.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/sectioncontrol[0]/grid[name=RootElement]/border[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/validatorsdispatch[name=valDispatchProperties]/scrollviewer[automationid=svProperties]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/c1propertygrid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/itemscontrol[name=Properties]/itemspresenter[0]/stackpanel[0]/propertybox[1]/grid[name=Root]/border[name=EditorBorder]/nullablestringeditor[0]/grid[name=RootElement]/contentpresenter[0]/stringeditor[0]"})
			End Get
		End Property
	#End Region

	#Region "Item2Stringeditor"
		''' <summary>
	''' Locator for Item2Stringeditor
	''' </summary>
		Public ReadOnly Property Item2Stringeditor As ArtOfTest.WebAii.Silverlight.FrameworkElement
			Get
				' Uses propertybox[2], the third property row. Every other level matches
				' Item1Stringeditor.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/sectioncontrol[0]/grid[name=RootElement]/border[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/validatorsdispatch[name=valDispatchProperties]/scrollviewer[automationid=svProperties]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/c1propertygrid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/itemscontrol[name=Properties]/itemspresenter[0]/stackpanel[0]/propertybox[2]/grid[name=Root]/border[name=EditorBorder]/nullablestringeditor[0]/grid[name=RootElement]/contentpresenter[0]/stringeditor[0]"})
			End Get
		End Property
	#End Region

	#Region "Item3Stringeditor"
		''' <summary>
	''' Locator for Item3Stringeditor
	''' </summary>
		Public ReadOnly Property Item3Stringeditor As ArtOfTest.WebAii.Silverlight.FrameworkElement
			Get
				' Uses propertybox[3], the fourth row. Adding or removing a property ahead of it
				' in the grid shifts which editor each of these three locators returns.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/sectioncontrol[0]/grid[name=RootElement]/border[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/validatorsdispatch[name=valDispatchProperties]/scrollviewer[automationid=svProperties]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/c1propertygrid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/itemscontrol[name=Properties]/itemspresenter[0]/stackpanel[0]/propertybox[3]/grid[name=Root]/border[name=EditorBorder]/nullablestringeditor[0]/grid[name=RootElement]/contentpresenter[0]/stringeditor[0]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_25"
		''' <summary>
	''' Locator for BtnHostButton_25
	''' </summary>
		Public ReadOnly Property BtnHostButton_25 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' Absolute path into taskedit's updToolbar, picking the imagetextbutton btnSave
				' and then its inner btnHost button. The imagetextbutton id is what separates this
				' from BtnHostButton_26.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/taskedit[0]/grid[name=LayoutRoot]/updatetoolbar[name=updToolbar]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_26"
		''' <summary>
	''' Locator for BtnHostButton_26
	''' </summary>
		Public ReadOnly Property BtnHostButton_26 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' Same taskedit toolbar path, with btnSaveAndClose in place of btnSave.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/taskedit[0]/grid[name=LayoutRoot]/updatetoolbar[name=updToolbar]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "Item0Textbox_7"
		''' <summary>
	''' Locator for Item0Textbox_7
	''' </summary>
		Public ReadOnly Property Item0Textbox_7 As ArtOfTest.WebAii.Silverlight.UI.TextBox
			Get
				' Absolute path into contactcontrol, where the genericvalidator name valFirstName
				' picks the field. textbox[0] is the first text box in that validator's content
				' border. The three text box locators that follow differ only in the validator
				' name.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/genericvalidator[name=valFirstName]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
			End Get
		End Property
	#End Region

	#Region "Item1Textbox_3"
		''' <summary>
	''' Locator for Item1Textbox_3
	''' </summary>
		Public ReadOnly Property Item1Textbox_3 As ArtOfTest.WebAii.Silverlight.UI.TextBox
			Get
				' Same contactcontrol path, selected through the valLastName validator.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/genericvalidator[name=valLastName]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
			End Get
		End Property
	#End Region

	#Region "Item2Textbox_3"
		''' <summary>
	''' Locator for Item2Textbox_3
	''' </summary>
		Public ReadOnly Property Item2Textbox_3 As ArtOfTest.WebAii.Silverlight.UI.TextBox
			Get
				' Same path, selected through the valRelationship validator.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/genericvalidator[name=valRelationship]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
			End Get
		End Property
	#End Region

	#Region "Item3Textbox_1"
		''' <summary>
	''' Locator for Item3Textbox_1
	''' </summary>
		Public ReadOnly Property Item3Textbox_1 As ArtOfTest.WebAii.Silverlight.UI.TextBox
			Get
				' Same path, selected through the valEmail validator.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/genericvalidator[name=valEmail]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_27"
		''' <summary>
	''' Locator for BtnHostButton_27
	''' </summary>
		Public ReadOnly Property BtnHostButton_27 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' btnSave in contactcontrol's buttonbar, reached through valDispatch. Unlike
				' BtnHostButton_25, it lies under contactcontrol rather than taskedit.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "BtnHostButton_28"
		''' <summary>
	''' Locator for BtnHostButton_28
	''' </summary>
		Public ReadOnly Property BtnHostButton_28 As ArtOfTest.WebAii.Silverlight.UI.Button
			Get
				' btnSaveAndClose in the same contactcontrol buttonbar as BtnHostButton_27.
				Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String(0) {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/contactcontrol[0]/validatorsnotifycontrol[name=valNotifyContact]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]"})
			End Get
		End Property
	#End Region

	#Region "Item7Radtreeviewitem"
		''' <summary>
	''' Locator for Item7Radtreeviewitem
	''' </summary>
		Public ReadOnly Property Item7Radtreeviewitem As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
			Get
				' From ContentTop, the path goes through heirarichalelementorganizer elOrgTasks
				' into the tvAvailableItems tree. There radtreeviewitem[2] is the third top-level
				' item, and radtreeviewitem[1] is the second child in its ItemsHost.
				Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/heirarichalelementorganizer[name=elOrgTasks]/grid[name=Root]/grid[name=LayoutRoot]/grid[1]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[2]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[1]"})
			End Get
		End Property
	#End Region

	#Region "Item9Radtreeviewitem_0"
		''' <summary>
	''' Locator for Item9Radtreeviewitem_0
	''' </summary>
		Public ReadOnly Property Item9Radtreeviewitem_0 As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
			Get
				' Same path with radtreeviewitem[3] at the top level, so it returns the second
				' child of the fourth top-level item. The numbers in these property names do not
				' match the path indexes, so read the path to see which item is meant.
				Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String(3){"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/heirarichalelementorganizer[name=elOrgTasks]/grid[name=Root]/grid[name=LayoutRoot]/grid[1]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[3]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[1]"})
			End Get
		End Property
	#End Region


		End Class


	End Class


End Class
