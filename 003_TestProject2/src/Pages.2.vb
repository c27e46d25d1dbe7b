' Defines read-only properties that find controls inside a Silverlight application hosted in a web
' page, for use by automated UI tests. Each property calls the container's generic Get with an
' array of find expressions and returns the match typed as a specific control class or as
' FrameworkElement. Some arrays are plain attribute pairs, such as AutomationId plus XamlTag,
' which are matched together. Others are a chain split by a "|" entry: the part before the bar
' finds an anchor element, and the part after resolves a XamlPath or virtualized index from it. No
' state is kept, and every read of a property makes a fresh Get call, so a property only resolves
' once its element is in the visual tree.
Option Strict Off
#Region "Imports statements"

Imports ArtOfTest.WebAii.TestTemplates
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports Telerik.WebAii.Controls.Xaml

#End Region

Partial Public Class Pages
	Partial Public Class PolarisBuildPolarisQAPage
		Inherits HtmlElementContainer

		Partial Public Class SilverlightAppElement
			Inherits XamlElementContainer

			''' <summary>
			''' Border of the second cell (index 1) in the grid view's add-new row. The first two
			''' entries find the row by its tag and automation id PART_AddNewRow. The bar then
			''' starts a path from that row down to the cell's PART_CellBorder.
			''' </summary>
			Public ReadOnly Property PARTCellBorderBorder() As Border
				Get
					' New String(3) holds four entries, indices 0 to 3. The bar is a separator
					' entry, not a value to match.
					Return Me.Get(Of Border)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[1]/grid[0]/border[name=PART_CellBorder]"})
				End Get
			End Property

			''' <summary>
			''' Same path as PARTCellBorderBorder but with gridviewcell[2], so this is the third
			''' cell's border. The suffix _0 is not the cell index.
			''' </summary>
			Public ReadOnly Property PARTCellBorderBorder_0() As Border
				Get
					Return Me.Get(Of Border)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[2]/grid[0]/border[name=PART_CellBorder]"})
				End Get
			End Property

			''' <summary>
			''' Uses gridviewcell[3], the fourth cell. With the two properties above, the borders of
			''' cells 1 to 3 are covered. Cell 0 holds a combo box editor instead, reached by
			''' Item0Radcombobox.
			''' </summary>
			Public ReadOnly Property PARTCellBorderBorder_1() As Border
				Get
					Return Me.Get(Of Border)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[3]/grid[0]/border[name=PART_CellBorder]"})
				End Get
			End Property

			''' <summary>
			''' Matched only by automation id dgEntities and tag, with no path, so it does not
			''' depend on where the grid sits in the tree.
			''' </summary>
			Public ReadOnly Property DgEntitiesRadgridview() As RadGridView
				Get
					Return Me.Get(Of RadGridView)(New String(1) {"AutomationId=dgEntities", "XamlTag=radgridview"})
				End Get
			End Property

			''' <summary>
			''' Text block inside the btnNew image button of the panel named actionPanel. The anchor
			''' is found by tag and name. The path then descends through the button template's
			''' btnHost button and content presenter to the first text block, so the caption element
			''' is returned rather than the button.
			''' </summary>
			Public ReadOnly Property NewTextblock() As TextBlock
				Get
					Return Me.Get(Of TextBlock)(New String(3) {"XamlTag=actionspanel", "name=actionPanel", "|", "XamlPath=/border[0]/grid[0]/stackpanel[0]/imagetextbutton[automationid=btnNew]/border[0]/button[automationid=btnHost]/grid[0]/contentpresenter[name=contentPresenter]/stackpanel[0]/textblock[0]"})
				End Get
			End Property

			''' <summary>
			''' Elements with the cieecombobox tag are returned as FrameworkElement, so callers get
			''' only general element members, not combo box members.
			''' </summary>
			Public ReadOnly Property CboLocationTypeCieecombobox() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(1) {"AutomationId=cboLocationType", "XamlTag=cieecombobox"})
				End Get
			End Property

			''' <summary>
			''' Same kind of lookup as CboLocationTypeCieecombobox, with automation id
			''' cboProgramType.
			''' </summary>
			Public ReadOnly Property CboProgramTypeCieecombobox() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(1) {"AutomationId=cboProgramType", "XamlTag=cieecombobox"})
				End Get
			End Property

			''' <summary>
			''' Same kind of lookup, with automation id cboState.
			''' </summary>
			Public ReadOnly Property CboStateCieecombobox() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(1) {"AutomationId=cboState", "XamlTag=cieecombobox"})
				End Get
			End Property

			''' <summary>
			''' The path before the bar reaches the virtualizing panel under the grid named
			''' PopupRoot, the host of an open drop-down list. VirtualizedIndex=2 then picks the
			''' item at index 2 counted from 0, which is the third item.
			''' </summary>
			Public ReadOnly Property Item2Radcomboboxitem() As RadComboBoxItem
				Get
					Return Me.Get(Of RadComboBoxItem)(New String(2) {"XamlPath=/grid[name=PopupRoot]/border[0]/grid[0]/scrollviewer[automationid=PART_ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]", "|", "VirtualizedIndex=2"})
				End Get
			End Property

			''' <summary>
			''' Same path as Item2Radcomboboxitem without the index entry, so it returns the panel
			''' that holds the items rather than any single item.
			''' </summary>
			Public ReadOnly Property Item0Virtualizingstackpanel_0() As VirtualizingStackPanel
				Get
					Return Me.Get(Of VirtualizingStackPanel)(New String() {"XamlPath=/grid[name=PopupRoot]/border[0]/grid[0]/scrollviewer[automationid=PART_ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]"})
				End Get
			End Property

			''' <summary>
			''' Combo box in the first cell (index 0) of the add-new row. The path passes through
			''' the cell's gridvieweditorpresenter, so it only matches while that editor is present
			''' in the cell.
			''' </summary>
			Public ReadOnly Property Item0Radcombobox() As RadComboBox
				Get
					Return Me.Get(Of RadComboBox)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[0]/grid[0]/contentpresenter[name=PART_ContentPresenter]/gridvieweditorpresenter[0]/grid[0]/contentpresenter[0]/radcombobox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box editor of cell 1 of the add-new row. Item0Textbox_2 and Item0Textbox_3
			''' repeat the path for cells 2 and 3, index for index with the borders above.
			''' </summary>
			Public ReadOnly Property Item0Textbox_1() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[1]/grid[0]/contentpresenter[name=PART_ContentPresenter]/gridvieweditorpresenter[0]/grid[0]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Editor of gridviewcell[2], the same cell as PARTCellBorderBorder_0.
			''' </summary>
			Public ReadOnly Property Item0Textbox_2() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[2]/grid[0]/contentpresenter[name=PART_ContentPresenter]/gridvieweditorpresenter[0]/grid[0]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Editor of gridviewcell[3], the same cell as PARTCellBorderBorder_1.
			''' </summary>
			Public ReadOnly Property Item0Textbox_3() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String(3) {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridviewcellspanel[0]/gridviewcell[3]/grid[0]/contentpresenter[name=PART_ContentPresenter]/gridvieweditorpresenter[0]/grid[0]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Found relative to the border named contSearchHeader. The anchor pair comes first,
			''' then a short path to the watermarked text box with automation id txtQuickSearch.
			''' </summary>
			Public ReadOnly Property TxtQuickSearchWatermarkedtextbox() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(3) {"XamlTag=border", "name=contSearchHeader", "|", "XamlPath=/stackpanel[0]/watermarkedtextbox[automationid=txtQuickSearch]"})
				End Get
			End Property

			''' <summary>
			''' Absolute path from the root canvas through a functionsetcontrolwindow and the wizard
			''' inside programlocationedit to stringvalidator[0]. The text box is that validator's
			''' content. Item1Textbox_0 through Item7Textbox differ only in the stringvalidator
			''' index.
			''' </summary>
			Public ReadOnly Property Item0Textbox_0() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box of stringvalidator[1] in the same wizard stack panel.
			''' </summary>
			Public ReadOnly Property Item1Textbox_0() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box of stringvalidator[2].
			''' </summary>
			Public ReadOnly Property Item2Textbox() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[2]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box of stringvalidator[3].
			''' </summary>
			Public ReadOnly Property Item3Textbox() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[3]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box of stringvalidator[6]. The number in a property's name and the validator
			''' index are separate values.
			''' </summary>
			Public ReadOnly Property Item6Textbox() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[6]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Text box of stringvalidator[8], two positions past Item6Textbox's validator.
			''' </summary>
			Public ReadOnly Property Item7Textbox() As TextBox
				Get
					Return Me.Get(Of TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[8]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
				End Get
			End Property

			''' <summary>
			''' Inner textboxview of the txtTitle text box inside the readingsedit form, which is
			''' wrapped by the nullvalidator named valTitle. The path continues into the TextBox
			''' template's scroll viewer, so the result is the text rendering element, not the
			''' TextBox.
			''' </summary>
			Public ReadOnly Property Item0Textboxview_2() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/readingsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/validatorsdispatch[name=valReportReading]/stackpanel[0]/nullvalidator[name=valTitle]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[automationid=txtTitle]/grid[name=RootElement]/grid[0]/grid[0]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
				End Get
			End Property

			''' <summary>
			''' Anchored on the text box with automation id txtDescription, then a relative path
			''' into its template. This is shorter than Item0Textboxview_2 because the anchor
			''' already fixes which text box is meant.
			''' </summary>
			Public ReadOnly Property Item1Textboxview() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(3) {"XamlTag=textbox", "automationid=txtDescription", "|", "XamlPath=/grid[name=RootElement]/grid[0]/grid[0]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
				End Get
			End Property

			''' <summary>
			''' Same route as Item0Textboxview_2, but through the stringvalidator named valLocation
			''' and the text box txtLocation.
			''' </summary>
			Public ReadOnly Property Item2Textboxview() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/readingsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/validatorsdispatch[name=valReportReading]/stackpanel[0]/stringvalidator[name=valLocation]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[automationid=txtLocation]/grid[name=RootElement]/grid[0]/grid[0]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
				End Get
			End Property

			''' <summary>
			''' Fourth tree item (index 3) in the tree panel below the scroll viewer whose
			''' automation id is ScrollViewer. The anchor pair finds the scroll viewer, and the path
			''' then walks its template to the items.
			''' </summary>
			Public ReadOnly Property Item3Radtreeviewitem() As RadTreeViewItem
				Get
					Return Me.Get(Of RadTreeViewItem)(New String(3) {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[3]"})
				End Get
			End Property

			''' <summary>
			''' Tab control with automation id tabProgram. The absolute paths of the btnRunSearch,
			''' Item4Textboxview and BtnHostButton_13 properties pass through this same element.
			''' </summary>
			Public ReadOnly Property TabProgramTabcontrol() As TabControl
				Get
					Return Me.Get(Of TabControl)(New String(1) {"AutomationId=tabProgram", "XamlTag=tabcontrol"})
				End Get
			End Property

			''' <summary>
			''' Tab item matched by automation id tabDetails and tag.
			''' </summary>
			Public ReadOnly Property TabDetailsTabitem() As TabItem
				Get
					Return Me.Get(Of TabItem)(New String(1) {"AutomationId=tabDetails", "XamlTag=tabitem"})
				End Get
			End Property

			''' <summary>
			''' Button btnRunSearch in the multiselectlistbox mlstProgramLocations, reached through
			''' programlocationvalidator[0] inside the tabProgram content of the programedit form.
			''' </summary>
			Public ReadOnly Property BtnRunSearchButton_4() As Button
				Get
					Return Me.Get(Of Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/programlocationvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/multiselectlistbox[automationid=mlstProgramLocations]/grid[0]/stackpanel[0]/button[automationid=btnRunSearch]"})
				End Get
			End Property

			''' <summary>
			''' Same list box and button as BtnRunSearchButton_4, but this path passes through
			''' integervalidator[0] instead of programlocationvalidator[0].
			''' </summary>
			Public ReadOnly Property BtnRunSearchButton_0() As Button
				Get
					Return Me.Get(Of Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/integervalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/multiselectlistbox[automationid=mlstProgramLocations]/grid[0]/stackpanel[0]/button[automationid=btnRunSearch]"})
				End Get
			End Property

			''' <summary>
			''' First multiselectboxextensionwindow child of the root canvas, typed as RadWindow.
			''' The keyword box, the check button and the first result cell below all extend this
			''' same window path.
			''' </summary>
			Public ReadOnly Property Item0Multiselectboxextensionwindow() As RadWindow
				Get
					Return Me.Get(Of RadWindow)(New String() {"XamlPath=/canvas[0]/multiselectboxextensionwindow[0]"})
				End Get
			End Property

			''' <summary>
			''' Text rendering element of the txtKeyWord text box in that window's content grid,
			''' found through the box's template scroll viewer.
			''' </summary>
			Public ReadOnly Property Item0Textboxview_0() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String() {"XamlPath=/canvas[0]/multiselectboxextensionwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/grid[0]/grid[0]/textbox[automationid=txtKeyWord]/grid[name=RootElement]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
				End Get
			End Property

			''' <summary>
			''' Button btnRunCheck, a sibling of txtKeyWord in the same inner grid of the window.
			''' </summary>
			Public ReadOnly Property BtnRunCheckButton() As Button
				Get
					Return Me.Get(Of Button)(New String() {"XamlPath=/canvas[0]/multiselectboxextensionwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/grid[0]/grid[0]/button[automationid=btnRunCheck]"})
				End Get
			End Property

			''' <summary>
			''' First text block of the first cell in the first row (datagridrowpresenter[0],
			''' datagridcellpresenter[0]) of the dgItems grid in that window. It is found by
			''' position, so it returns whatever value is in that cell, unlike KrakowTextblock,
			''' which matches by text.
			''' </summary>
			Public ReadOnly Property KrakowTextblock_0() As TextBlock
				Get
					Return Me.Get(Of TextBlock)(New String() {"XamlPath=/canvas[0]/multiselectboxextensionwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/grid[0]/grid[0]/c1datagrid[name=dgItems]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[0]/grid[name=Root]/datagridcellspanel[name=Cells]/datagridcellpresenter[0]/grid[0]/grid[0]/contentpresenter[0]/textblock[0]"})
				End Get
			End Property

			''' <summary>
			''' Matched by exact text content Krakow and tag, with no path, so it finds the block
			''' wherever it appears in the application.
			''' </summary>
			Public ReadOnly Property KrakowTextblock() As TextBlock
				Get
					Return Me.Get(Of TextBlock)(New String(1) {"TextContent=Krakow", "XamlTag=textblock"})
				End Get
			End Property

			''' <summary>
			''' Button matched by automation id btnAppendToList and tag.
			''' </summary>
			Public ReadOnly Property BtnAppendToListButton() As Button
				Get
					Return Me.Get(Of Button)(New String(1) {"AutomationId=btnAppendToList", "XamlTag=button"})
				End Get
			End Property

			''' <summary>
			''' Button matched by automation id btnAdd and tag.
			''' </summary>
			Public ReadOnly Property BtnAddButton() As Button
				Get
					Return Me.Get(Of Button)(New String(1) {"AutomationId=btnAdd", "XamlTag=button"})
				End Get
			End Property

			''' <summary>
			''' Matched by Name rather than AutomationId. This is the same valDispatch element that
			''' several absolute paths above pass through.
			''' </summary>
			Public ReadOnly Property ValDispatchValidatorsdispatch() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String(1) {"Name=valDispatch", "XamlTag=validatorsdispatch"})
				End Get
			End Property

			''' <summary>
			''' Text block whose text content is exactly Program.
			''' </summary>
			Public ReadOnly Property ProgramTextblock() As TextBlock
				Get
					Return Me.Get(Of TextBlock)(New String(1) {"TextContent=Program", "XamlTag=textblock"})
				End Get
			End Property

			''' <summary>
			''' Text rendering element of the text box in stringvalidator[4] of the tabProgram
			''' content. The path goes past the TextBox into its template's scroll viewer.
			''' </summary>
			Public ReadOnly Property Item4Textboxview() As FrameworkElement
				Get
					Return Me.Get(Of FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/stringvalidator[4]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]/grid[name=RootElement]/grid[0]/grid[0]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
				End Get
			End Property

			''' <summary>
			''' Path ends at the inner btnHost button of the imagetextbutton btnSave, inside the
			''' valDispatch border of the programedit form. Returning the inner button lets a click
			''' land on the template's actual Button.
			''' </summary>
			Public ReadOnly Property BtnHostButton_13() As Button
				Get
					Return Me.Get(Of Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]"})
				End Get
			End Property

		End Class

	End Class

End Class
