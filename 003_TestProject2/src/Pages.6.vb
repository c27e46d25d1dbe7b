' Provides locator properties that let tests reach tab items, tree nodes, text boxes, combo boxes,
' buttons and check boxes of a Silverlight application by property name instead of repeating find
' expressions. Each property builds an array of find expressions and passes it to the inherited
' Get(Of T), which searches the Silverlight visual tree and returns the element as the requested
' wrapper type. A "|" entry splits the array into chained steps: the element found by one step
' becomes the starting point for the next, such as a relative XamlPath or a VirtualizedIndex. The
' properties keep no state of their own, and each read builds a fresh array and calls Get.
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.WebAii.TestTemplates
Imports Telerik.WebAii.Controls.Xaml

Partial Public Class Pages

	Partial Public Class PolarisBuildPolarisQAPage
		Inherits HtmlElementContainer

		Partial Public Class SilverlightAppElement
			Inherits XamlElementContainer

			''' <summary>
			''' Header text of the first root node in the program-assignment tree view whose
			''' automation id is tvAvailableItems. It is reached through HeaderRow, then grid[1]
			''' (the second grid of that row), then the Header presenter.
			''' </summary>
			Public ReadOnly Property ProgramTypeTextblock_0() As TextBlock
				Get
					' The first step must match a contentpresenter on both tag and name. The
					' XamlPath after "|" is resolved relative to that presenter, so it starts at
					' the presenter's child rather than at the visual root.
					Return Me.[Get](Of TextBlock)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/functionalunitprogramassign[name=assPrograms]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/grid[name=HeaderRow]/grid[1]/contentpresenter[name=Header]/stackpanel[0]/textblock[0]"})
				End Get
			End Property

			''' <summary>
			''' Returns a child node rather than a header. radtreeviewitem[0] is the first root
			''' node, and after its ItemsHost panel radtreeviewitem[2] is that node's third child,
			''' since XamlPath indices count from zero among siblings with the same tag.
			''' </summary>
			Public ReadOnly Property Item8Radtreeviewitem_0() As RadTreeViewItem
				Get
					Return Me.[Get](Of RadTreeViewItem)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/functionalunitprogramassign[name=assPrograms]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[2]"})
				End Get
			End Property

			''' <summary>
			''' Matches on automation id and tag together with no path, so the lookup does not
			''' depend on where the tab sits in the layout.
			''' </summary>
			Public ReadOnly Property TabProgramsTabitem() As TabItem
				Get
					Return Me.[Get](Of TabItem)(New String() {"AutomationId=tabPrograms", "XamlTag=tabitem"})
				End Get
			End Property

			''' <summary>
			''' Goes three tree levels deep: first the root node [0], then its fourth child [3],
			''' then that child's first child [0].
			''' </summary>
			Public ReadOnly Property Item13Radtreeviewitem_0() As RadTreeViewItem
				Get
					Return Me.[Get](Of RadTreeViewItem)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/functionalunitprogramassign[name=assPrograms]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[3]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[0]"})
				End Get
			End Property

			''' <summary>
			''' Uses the same tree as ProgramTypeTextblock_0 but one level lower. It returns the
			''' header textblock of the first child [0] of the first root node.
			''' </summary>
			Public ReadOnly Property ProgramTextblock_0() As TextBlock
				Get
					Return Me.[Get](Of TextBlock)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/functionalunitprogramassign[name=assPrograms]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/grid[name=HeaderRow]/grid[1]/contentpresenter[name=Header]/stackpanel[0]/textblock[0]"})
				End Get
			End Property

			''' <summary>
			''' Located like TabProgramsTabitem, with tabHistory as the automation id and tabitem as
			''' the tag.
			''' </summary>
			Public ReadOnly Property TabHistoryTabitem() As TabItem
				Get
					Return Me.[Get](Of TabItem)(New String() {"AutomationId=tabHistory", "XamlTag=tabitem"})
				End Get
			End Property

			''' <summary>
			''' Located like TabProgramsTabitem, with tabSetup as the automation id.
			''' </summary>
			Public ReadOnly Property TabSetupTabitem() As TabItem
				Get
					Return Me.[Get](Of TabItem)(New String() {"AutomationId=tabSetup", "XamlTag=tabitem"})
				End Get
			End Property

			''' <summary>
			''' Uses a single XamlPath with no anchor step, from the first canvas into the first
			''' functionsetcontrolwindow and its functionalunitedit toolbar. It ends at the inner
			''' button with id btnHost inside the image-text button whose id is btnSave, so any
			''' change along that chain of elements stops the path from resolving.
			''' </summary>
			Public ReadOnly Property BtnHostButton_29() As Button
				Get
					Return Me.[Get](Of Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/functionalunitedit[0]/grid[name=LayoutRoot]/border[0]/stackpanel[0]/updatetoolbar[name=updToolbar]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]"})
				End Get
			End Property

			''' <summary>
			''' Differs from BtnHostButton_29 only in the image-text button's id, btnSaveAndClose.
			''' Both paths end at an inner button with the same id, btnHost, so the wrapping
			''' button's id is what tells the two apart.
			''' </summary>
			Public ReadOnly Property BtnHostButton_30() As Button
				Get
					Return Me.[Get](Of Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/functionalunitedit[0]/grid[name=LayoutRoot]/border[0]/stackpanel[0]/updatetoolbar[name=updToolbar]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]"})
				End Get
			End Property

			Public ReadOnly Property CboFunctionalUnitTypeCombobox() As ComboBox
				Get
					' Requires both the automation id and the combobox tag, and returns the
					' element wrapped as a ComboBox.
					Return Me.[Get](Of ComboBox)(New String() {"AutomationId=cboFunctionalUnitType", "XamlTag=combobox"})
				End Get
			End Property

			''' <summary>
			''' Follows the ContentTop anchor down to the setup grid's validator notify control.
			''' genericvalidator[1] picks the second validator in its stack panel, and textbox[0]
			''' picks the first text box inside that validator.
			''' </summary>
			Public ReadOnly Property Item0Textbox_5() As TextBox
				Get
					Return Me.[Get](Of TextBox)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[name=grdSetup]/validatorsnotifycontrol[name=valNotifyCtrCanUpdateSameVersion]/contentpresenter[0]/stackpanel[0]/genericvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			Public ReadOnly Property Item1Textbox_2() As TextBox
				Get
					' Same route as Item0Textbox_5 but through genericvalidator[2], the third
					' validator in the stack panel.
					Return Me.[Get](Of TextBox)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[name=grdSetup]/validatorsnotifycontrol[name=valNotifyCtrCanUpdateSameVersion]/contentpresenter[0]/stackpanel[0]/genericvalidator[2]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			Public ReadOnly Property Item2Textbox_2() As TextBox
				Get
					' Same route as Item0Textbox_5 but through genericvalidator[3], the fourth
					' validator.
					Return Me.[Get](Of TextBox)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[name=grdSetup]/validatorsnotifycontrol[name=valNotifyCtrCanUpdateSameVersion]/contentpresenter[0]/stackpanel[0]/genericvalidator[3]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' No dedicated wrapper is used for the cieecombobox tag, so the element is typed as
			''' FrameworkElement and callers get only general element members.
			''' </summary>
			Public ReadOnly Property CboCompletionApplicationStatusCieecombobox() As FrameworkElement
				Get
					Return Me.[Get](Of FrameworkElement)(New String() {"AutomationId=cboCompletionApplicationStatus", "XamlTag=cieecombobox"})
				End Get
			End Property

			Public ReadOnly Property CboFieldTypeCieecombobox() As FrameworkElement
				Get
					' Same id-plus-tag pattern as CboCompletionApplicationStatusCieecombobox, here
					' with the automation id cboFieldType.
					Return Me.[Get](Of FrameworkElement)(New String() {"AutomationId=cboFieldType", "XamlTag=cieecombobox"})
				End Get
			End Property

			''' <summary>
			''' Follows a different tree from the setup text boxes: grid[0], then the validator
			''' control valNotifyCtr, then the dispatcher valDispatch. sectioncontrol[1] picks the
			''' second section, and genericvalidator[0] picks the first validator in it.
			''' </summary>
			Public ReadOnly Property Item0Textbox_6() As TextBox
				Get
					Return Me.[Get](Of TextBox)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/validatorsnotifycontrol[name=valNotifyCtr]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/sectioncontrol[1]/grid[name=RootElement]/border[0]/contentpresenter[0]/stackpanel[0]/genericvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Walks through the first section control and the properties scroll viewer into a
			''' c1propertygrid. It ends at the stringeditor inside the nullablestringeditor of the
			''' first propertybox [0], which means the first listed property.
			''' </summary>
			Public ReadOnly Property Item0Stringeditor() As FrameworkElement
				Get
					Return Me.[Get](Of FrameworkElement)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/sectioncontrol[0]/grid[name=RootElement]/border[0]/contentpresenter[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/validatorsdispatch[name=valDispatchProperties]/scrollviewer[automationid=svProperties]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/c1propertygrid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/itemscontrol[name=Properties]/itemspresenter[0]/stackpanel[0]/propertybox[0]/grid[name=Root]/border[name=EditorBorder]/nullablestringeditor[0]/grid[name=RootElement]/contentpresenter[0]/stringeditor[0]"})
				End Get
			End Property

			Public ReadOnly Property CboPropertyEditorCieecombobox() As FrameworkElement
				Get
					' Matches on the cboPropertyEditor id and the cieecombobox tag, so the result
					' is a FrameworkElement.
					Return Me.[Get](Of FrameworkElement)(New String() {"AutomationId=cboPropertyEditor", "XamlTag=cieecombobox"})
				End Get
			End Property

			Public ReadOnly Property CboAddressCountryCieecombobox() As FrameworkElement
				Get
					' Matches on the cboAddressCountry id and the cieecombobox tag, so the result
					' is a FrameworkElement.
					Return Me.[Get](Of FrameworkElement)(New String() {"AutomationId=cboAddressCountry", "XamlTag=cieecombobox"})
				End Get
			End Property

			Public ReadOnly Property Item3Radtreeviewitem_0() As RadTreeViewItem
				Get
					' Same tvAvailableItems tree layout as the program locators, but hosted under
					' the organizer named elOrgTasks. It picks the third child [2] of the first
					' root node.
					Return Me.[Get](Of RadTreeViewItem)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/heirarichalelementorganizer[name=elOrgTasks]/grid[name=Root]/grid[name=LayoutRoot]/grid[1]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[2]"})
				End Get
			End Property

			Public ReadOnly Property Item5Radtreeviewitem_0() As RadTreeViewItem
				Get
					' Under the same elOrgTasks tree, it picks the second root node [1] and then
					' that node's second child [1].
					Return Me.[Get](Of RadTreeViewItem)(New String() {"XamlTag=contentpresenter", "name=ContentTop", "|", "XamlPath=/heirarichalelementorganizer[name=elOrgTasks]/grid[name=Root]/grid[name=LayoutRoot]/grid[1]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[1]/grid[name=RootElement]/itemspresenter[name=ItemsHost]/treeviewpanel[0]/radtreeviewitem[1]"})
				End Get
			End Property

			Public ReadOnly Property Item0Border() As Border
				Get
					' A single path with no anchor that returns the first border of the first
					' studentworkspace under the first contentpresenter.
					Return Me.[Get](Of Border)(New String() {"XamlPath=/contentpresenter[0]/studentworkspace[0]/border[0]"})
				End Get
			End Property

			Public ReadOnly Property BtnNewAppButton() As Button
				Get
					' Matches a button by automation id and tag only.
					Return Me.[Get](Of Button)(New String() {"AutomationId=btnNewApp", "XamlTag=button"})
				End Get
			End Property

			Public ReadOnly Property FeatureToBeTextblock() As TextBlock
				Get
					' Matches by text instead of by id. The "^" marks a starts-with match in
					' WebAii find expressions, so a textblock qualifies when its text begins with
					' "Feature to be r".
					Return Me.[Get](Of TextBlock)(New String() {"TextContent=^Feature to be r", "XamlTag=textblock"})
				End Get
			End Property

			Public ReadOnly Property Item0Radtreeviewitem() As RadTreeViewItem
				Get
					' The anchor is a scrollviewer whose automation id is ScrollViewer, and the
					' result is the first tree item [0] of that viewer's tree panel. The correct
					' tree is reached only if the intended scroll viewer is the one matched when
					' the property is read.
					Return Me.[Get](Of RadTreeViewItem)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]"})
				End Get
			End Property

			Public ReadOnly Property PARTRootPanelGrid() As Grid
				Get
					' Anchored on the radgridview named dgEntities. It descends through
					' PART_MasterGridContainer and PART_ItemsScrollViewer to the root panel grid
					' of the grid view's item area.
					Return Me.[Get](Of Grid)(New String() {"XamlTag=radgridview", "automationid=dgEntities", "|", "XamlPath=/border[name=PART_MasterGridContainer]/grid[name=HierrarchyBackground]/gridviewscrollviewer[automationid=PART_ItemsScrollViewer]/grid[name=PART_RootPanel]"})
				End Get
			End Property

			Public ReadOnly Property UserRolesTextblock() As TextBlock
				Get
					' Anchored on the scroll viewer named ScrollViewerElement. It returns the
					' header textblock of the first radpane [0] in its tab strip panel.
					Return Me.[Get](Of TextBlock)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewerElement", "|", "XamlPath=/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[name=ItemsPresenterElement]/tabstrippanel[0]/radpane[0]/contentcontrol[name=wrapper]/border[name=Root]/contentpresenter[name=Content]/grid[0]/tabitemcontentpresenter[name=HeaderElement]/contentpresenter[0]/grid[0]/textblock[0]"})
				End Get
			End Property

			Public ReadOnly Property ArrowToggleTogglebutton() As ToggleButton
				Get
					' Matches a togglebutton on the ArrowToggle id and tag, with no path.
					Return Me.[Get](Of ToggleButton)(New String() {"AutomationId=ArrowToggle", "XamlTag=togglebutton"})
				End Get
			End Property

			Public ReadOnly Property BtnSaveButton() As Button
				Get
					' Matches an element tagged button whose id is btnSave. BtnHostButton_29
					' instead targets the inner btnHost button inside an image-text button with
					' the btnSave id.
					Return Me.[Get](Of Button)(New String() {"AutomationId=btnSave", "XamlTag=button"})
				End Get
			End Property

			Public ReadOnly Property BtnSaveAndCloseButton() As Button
				Get
					' Matches an element tagged button whose id is btnSaveAndClose, with no window
					' path, unlike BtnHostButton_30.
					Return Me.[Get](Of Button)(New String() {"AutomationId=btnSaveAndClose", "XamlTag=button"})
				End Get
			End Property

			Public ReadOnly Property WorkAndTravelTextblock() As TextBlock
				Get
					' Selects the textblock inside c1comboboxitem[3], the fourth entry of the
					' combo box item list, under a ScrollViewer anchor.
					Return Me.[Get](Of TextBlock)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/stackpanel[0]/c1comboboxitem[3]/grid[name=Root]/contentpresenter[0]/textblock[0]"})
				End Get
			End Property

			Public ReadOnly Property Item1Checkbox() As CheckBox
				Get
					' Uses five chained steps. The first is the scroll viewer anchor, then a path
					' to the first virtualizingstackpanel, then VirtualizedIndex=0 for the entry
					' at index 0. Next comes the contentcontrol named contentControl inside that
					' entry, and finally a path to checkbox[1], the second check box in the
					' entry's stack panel.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=0", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[0]"})
				End Get
			End Property

			Public ReadOnly Property Item0Virtualizingstackpanel() As VirtualizingStackPanel
				Get
					' Returns the panel that the check box locators use as their intermediate
					' step. Its first two steps are the same as theirs.
					Return Me.[Get](Of VirtualizingStackPanel)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]"})
				End Get
			End Property

			Public ReadOnly Property Item31Checkbox() As CheckBox
				Get
					' VirtualizedIndex=7 with checkbox[2] selects the third check box of the entry
					' at index 7, which is the eighth entry.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=7", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[2]"})
				End Get
			End Property

			Public ReadOnly Property Item2Checkbox() As CheckBox
				Get
					' VirtualizedIndex=0 with checkbox[1] selects the second check box of the
					' first entry, the same as Item1Checkbox.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=0", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[1]"})
				End Get
			End Property

			Public ReadOnly Property StudyTextblock() As TextBlock
				Get
					' Selects the textblock of c1comboboxitem[1], the second combo box entry,
					' using the same route as WorkAndTravelTextblock.
					Return Me.[Get](Of TextBlock)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/stackpanel[0]/c1comboboxitem[1]/grid[name=Root]/contentpresenter[0]/textblock[0]"})
				End Get
			End Property

			Public ReadOnly Property Item6Checkbox() As CheckBox
				Get
					' VirtualizedIndex=1 with checkbox[1] selects the second check box of the
					' second entry.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=1", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[1]"})
				End Get
			End Property

			Public ReadOnly Property Item11Checkbox() As CheckBox
				Get
					' VirtualizedIndex=2 with checkbox[2] selects the third check box of the third
					' entry.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=2", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[2]"})
				End Get
			End Property

			Public ReadOnly Property Item16Checkbox() As CheckBox
				Get
					' VirtualizedIndex=3 with checkbox[3] selects the fourth check box of the
					' fourth entry, so the entry must contain at least four check boxes for the
					' path to resolve.
					Return Me.[Get](Of CheckBox)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=3", "|", "XamlTag=contentcontrol", "name=contentControl", "|", "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[3]"})
				End Get
			End Property
		End Class
	End Class
End Class
