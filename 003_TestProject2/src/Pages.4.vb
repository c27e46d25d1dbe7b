' Gives UI tests typed handles to controls in a Silverlight application, with one read-only
' property per control on a XAML container nested inside the page class. Each getter passes an
' array of find-expression clauses to the inherited Get(Of T). The search therefore runs again on
' every read, and nothing is cached between reads. Controls are found in one of four ways: a full
' XamlPath from the root canvas, an AutomationId plus a XamlTag, leading text plus a XamlTag, or a
' first search followed by a path relative to its result. A property can only resolve once its
' screen, tab or wizard step is displayed, so tests must navigate there before reading it.
Option Strict Off
Imports Microsoft.VisualBasic
Imports System
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.Controls.Xaml
Imports ArtOfTest.WebAii.TestTemplates
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution

Partial Public Class Pages

    Partial Public Class PolarisBuildPolarisQAPage
        Inherits HtmlElementContainer

#Region "Silverlight ApplicationName Page Pattern"

        Partial Public Class SilverlightAppElement
            Inherits XamlElementContainer

            ''' <summary>
            ''' Defines the Item5Textbox element.
            ''' </summary>
            Public ReadOnly Property Item5Textbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    ' The absolute path starts at the application's root canvas and passes through
                    ' the function-set window, the program tab control and its scroll viewer, down
                    ' to the textbox under the stringvalidator at index 4. Bracketed numbers are
                    ' positions, and [name=...] or [automationid=...] pick a child by attribute.
                    ' Adding, removing or reordering a control above any positional step therefore
                    ' breaks the match. The string is split across lines mid-word
                    ' ("validatorsnotifyco" + "ntrol"), so any edit must keep the pieces rejoining
                    ' into one unbroken path with no spaces added.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifyco" + _
                                "ntrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcont" + _
                                "rol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/s" + _
                                "crollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/stringvalida" + _
                                "tor[4]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item1Checkbox_0 element.
            ''' </summary>
            Public ReadOnly Property Item1Checkbox_0() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' This path is the same as Item2Checkbox_0's except for one step:
                    ' informationcontrol[1] here and informationcontrol[2] there. The two
                    ' checkboxes are therefore told apart only by the order of the information
                    ' controls inside the stack panel. Inserting another information control ahead
                    ' of them would move each property onto a different checkbox.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifyco" + _
                                "ntrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcont" + _
                                "rol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/s" + _
                                "crollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/stackpanel[" + _
                                "0]/informationcontrol[1]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item2Checkbox_0 element.
            ''' </summary>
            Public ReadOnly Property Item2Checkbox_0() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' The route is identical to Item1Checkbox_0's but selects
                    ' informationcontrol[2], the third one in the stack panel. Matching is purely
                    ' by position. If the layout shifts, this path could resolve to a neighbouring
                    ' checkbox instead of the intended one, without any error.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifyco" + _
                                "ntrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcont" + _
                                "rol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/s" + _
                                "crollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/stackpanel[" + _
                                "0]/informationcontrol[2]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TextC1textboxbase_0 element.
            ''' </summary>
            Public ReadOnly Property TextC1textboxbase_0() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' The path leaves the program-edit subtree and goes through
                    ' programdetailsedit, its wizard control and the numeric box named nbYear. Its
                    ' last step selects the inner c1textboxbase by automationid=Text rather than
                    ' by index. The result is typed as the base FrameworkElement, so callers get
                    ' only the general element members, not a text-box wrapper.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/l" + _
                                "abelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyCon" + _
                                "trol]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/bo" + _
                                "rder[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=Sc" + _
                                "rollContentPresenter]/stackpanel[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/" + _
                                "contentpresenter[0]/c1numericbox[name=nbYear]/grid[name=Root]/grid[0]/border[name=Border_text]/c1textboxb" + _
                                "ase[automationid=Text]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the CboSessionCieecombobox element.
            ''' </summary>
            Public ReadOnly Property CboSessionCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' Both clauses in the array must match: the element's AutomationId must be
                    ' cboSession and its tag must be cieecombobox. This does not depend on layout
                    ' position, unlike the XamlPath properties. It does rely on that id being
                    ' unique among loaded elements, because nothing here narrows the search to one
                    ' screen.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"AutomationId=cboSession", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TxtKeyWordTextbox element.
            ''' </summary>
            Public ReadOnly Property TxtKeyWordTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    ' The lookup is by AutomationId plus tag, so it survives layout changes around
                    ' the textbox. It is returned as the TextBox wrapper, which gives tests its
                    ' text-specific members, unlike the FrameworkElement results used for the
                    ' custom combo boxes.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)( _
                            New String() {"AutomationId=txtKeyWord", "XamlTag=textbox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ProgramTextblock_1 element.
            ''' </summary>
            Public ReadOnly Property ProgramTextblock_1() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    ' The caret in "TextContent=^" makes this a starts-with match. For example, a
                    ' textblock reading "Program Details (edit)" would qualify just as one reading
                    ' exactly "Program Details" would. The XamlTag clause keeps other element
                    ' types with matching text from being returned.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)( _
                            New String() {"TextContent=^Program Details", "XamlTag=textblock"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item4Radtreeviewitem element.
            ''' </summary>
            Public ReadOnly Property Item4Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    ' The "|" entry splits the array into a chained search. It first finds the
                    ' scrollviewer whose automationid is ScrollViewer, then applies the following
                    ' XamlPath relative to that element. This is why the path begins at /border[0]
                    ' rather than /canvas[0]. It ends at radtreeviewitem[4], the fifth item in the
                    ' tree panel. The first segment names no particular tree, so the result
                    ' depends on that segment resolving to the intended scroll viewer.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)( _
                            New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/g" + _
                                "rid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/tre" + _
                                "eviewpanel[0]/radtreeviewitem[4]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item0Gridviewheadercell element.
            ''' </summary>
            Public ReadOnly Property Item0Gridviewheadercell() As Telerik.WebAii.Controls.Xaml.GridViewCell
                Get
                    ' This is also a chained search. The first segment finds the gridviewheaderrow
                    ' with automationid PART_HeaderRow, and the relative path then reaches
                    ' gridviewheadercell[0], the first header cell in that row. The result is
                    ' typed as the Telerik GridViewCell wrapper rather than a plain framework
                    ' element.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.GridViewCell)( _
                            New String() {"XamlTag=gridviewheaderrow", "automationid=PART_HeaderRow", "|", "XamlPath=/se" + _
                                "lectivescrollinggrid[0]/datacellspresenter[name=PART_DataCellsPresenter]/grid[0" + _
                                "]/itemspresenter[0]/gridviewcellspanel[0]/gridviewheadercell[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item33Border_0 element.
            ''' </summary>
            Public ReadOnly Property Item33Border_0() As ArtOfTest.WebAii.Silverlight.UI.Border
                Get
                    ' This path is a leading part of the one used by TextC1textboxbase_0: the
                    ' nbYear path continues from this border through labelwrappanel and the
                    ' wizard. This property therefore returns the outer border of the
                    ' program-details editor that contains that year field.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item11Radtreeviewitem element.
            ''' </summary>
            Public ReadOnly Property Item11Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    ' This is the same chained search as Item4Radtreeviewitem, with only the final
                    ' index changed to 11. It selects the twelfth item in the tree panel, so the
                    ' tree must be showing at least twelve items for the path to resolve.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)( _
                            New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/g" + _
                                "rid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/tre" + _
                                "eviewpanel[0]/radtreeviewitem[11]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item0Wizardcontrol_0 element.
            ''' </summary>
            Public ReadOnly Property Item0Wizardcontrol_0() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' This path to the wizard control inside domesticinstitutionedit is the common
                    ' leading part of the paths for the Item74 and Item78 borders, the school and
                    ' send-to-GP checkboxes, and Item0Checkbox, Item18Checkbox, Item19Checkbox and
                    ' Item20Checkbox. A change to the wizard's position in the tree breaks all of
                    ' them together.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TabApprovedProgramsWizardstep element.
            ''' </summary>
            Public ReadOnly Property TabApprovedProgramsWizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' The wizard step is located by its AutomationId tabApprovedPrograms and the
                    ' wizardstep tag. It is returned as a plain FrameworkElement, so only base
                    ' element operations such as clicking or reading properties are available
                    ' without further casting.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"AutomationId=tabApprovedPrograms", "XamlTag=wizardstep"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item74Border_0 element.
            ''' </summary>
            Public ReadOnly Property Item74Border_0() As ArtOfTest.WebAii.Silverlight.UI.Border
                Get
                    ' The path ends at the border under the wizard's TemplateTop grid. The
                    ' billing, general and program properties all continue from this border
                    ' through contentpresenter[name=ContentTop]. Each then goes into a different
                    ' user control: domesticinstitutionsbilling, domesticinstitutionseditgeneral
                    ' or domesticinstitutionsprogram.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the SponsoringTextblock element.
            ''' </summary>
            Public ReadOnly Property SponsoringTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    ' The caret makes this a starts-with match on "Sponsoring Inst". Any textblock
                    ' whose text continues past that prefix also qualifies, and the tag clause
                    ' restricts the match to textblocks.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)( _
                            New String() {"TextContent=^Sponsoring Inst", "XamlTag=textblock"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the AlicanteLICTextblock element.
            ''' </summary>
            Public ReadOnly Property AlicanteLICTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    ' There is no caret, so the text must equal "Alicante LIC" exactly, unlike the
                    ' starts-with lookups on Program Details and Sponsoring Inst. The search is
                    ' not limited to any container, so this finds that text wherever it is
                    ' displayed.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)( _
                            New String() {"TextContent=Alicante LIC", "XamlTag=textblock"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item0Radwindow element.
            ''' </summary>
            Public ReadOnly Property Item0Radwindow() As Telerik.WebAii.Controls.Xaml.RadWindow
                Get
                    ' The path is only two steps long: the first radwindow directly under the root
                    ' canvas. It sits beside the function-set window rather than inside it, so it
                    ' does not depend on any of the editor layout that the longer paths walk
                    ' through.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadWindow)( _
                            New String() {"XamlPath=/canvas[0]/radwindow[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the AmmanTextblock element.
            ''' </summary>
            Public ReadOnly Property AmmanTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    ' This is an exact text match on "Amman" restricted to textblocks. A textblock
                    ' showing the word with anything added before or after would not match.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)( _
                            New String() {"TextContent=Amman", "XamlTag=textblock"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TabBillingWizardstep element.
            ''' </summary>
            Public ReadOnly Property TabBillingWizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' The wizard step is found by AutomationId tabBilling and the wizardstep tag.
                    ' Clicking it is a natural step before reading Item78Border or the
                    ' billing-grid checkboxes, because their paths run through the billing user
                    ' control.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"AutomationId=tabBilling", "XamlTag=wizardstep"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item78Border element.
            ''' </summary>
            Public ReadOnly Property Item78Border() As ArtOfTest.WebAii.Silverlight.UI.Border
                Get
                    ' From the wizard border, the path goes into the billing user control, through
                    ' sectioncontrol[1] (the second section control) and on to the border of its
                    ' scroll viewer. The school and send-to-GP checkbox paths continue from this
                    ' same point into the dgDomesticInstitutionsBilling data grid.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=" + _
                                "ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]" + _
                                "/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]" + _
                                "/contentpresenter[0]/scrollviewer[0]/border[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ChkSchoolCheckbox_1 element.
            ''' </summary>
            Public ReadOnly Property ChkSchoolCheckbox_1() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' Inside the billing grid, this selects row presenter 8 and cell presenter 2,
                    ' then the checkbox whose automationid is chkSchool. The row and cell are
                    ' chosen by display position, not by the record they hold. If rows are added,
                    ' removed or re-sorted, a different record's checkbox can be found here.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=" + _
                                "ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]" + _
                                "/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]" + _
                                "/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[n" + _
                                "ame=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitution" + _
                                "sBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid" + _
                                "[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[8]/grid[name=Root" + _
                                "]/datagridcellspanel[name=Cells]/datagridcellpresenter[2]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/" + _
                                "grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[aut" + _
                                "omationid=chkSchool]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ChkSendToGPCheckbox element.
            ''' </summary>
            Public ReadOnly Property ChkSendToGPCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' The three send-to-GP properties share this path and the cell index 3, and
                    ' differ only in the row presenter: 4 here, 2 for ChkSendToGPCheckbox_0 and 6
                    ' for ChkSendToGPCheckbox_1. Each property is tied to a row position in the
                    ' grid's current display order.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=" + _
                                "ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]" + _
                                "/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]" + _
                                "/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[n" + _
                                "ame=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitution" + _
                                "sBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid" + _
                                "[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[4]/grid[name=Root" + _
                                "]/datagridcellspanel[name=Cells]/datagridcellpresenter[3]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/" + _
                                "grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[aut" + _
                                "omationid=chkSendToGP]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ChkSendToGPCheckbox_0 element.
            ''' </summary>
            Public ReadOnly Property ChkSendToGPCheckbox_0() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' This selects row presenter 2, the third row in the billing grid's body, in
                    ' cell presenter 3. The result is the chkSendToGP checkbox of whichever record
                    ' occupies that row when the property is read.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=" + _
                                "ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]" + _
                                "/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]" + _
                                "/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[n" + _
                                "ame=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitution" + _
                                "sBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid" + _
                                "[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[2]/grid[name=Root" + _
                                "]/datagridcellspanel[name=Cells]/datagridcellpresenter[3]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/" + _
                                "grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[aut" + _
                                "omationid=chkSendToGP]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ChkSendToGPCheckbox_1 element.
            ''' </summary>
            Public ReadOnly Property ChkSendToGPCheckbox_1() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' This selects row presenter 6, the seventh row, in the same cell. The grid
                    ' must be showing at least seven rows, or the path cannot resolve.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsbilling[name=" + _
                                "ucBilling]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyBilling]" + _
                                "/contentpresenter[0]/grid[0]/sectioncontrol[1]/grid[name=RootElement]/border[0]" + _
                                "/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[n" + _
                                "ame=ScrollContentPresenter]/stackpanel[0]/c1datagrid[name=dgDomesticInstitution" + _
                                "sBilling]/border[0]/grid[0]/grid[name=GridControl]/border[name=GridContent]/grid" + _
                                "[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[6]/grid[name=Root" + _
                                "]/datagridcellspanel[name=Cells]/datagridcellpresenter[3]/grid[0]/grid[0]/contentpresenter[0]/informationcontrol[0]/" + _
                                "grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[aut" + _
                                "omationid=chkSendToGP]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TabHeaderWizardstep element.
            ''' </summary>
            Public ReadOnly Property TabHeaderWizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' The wizard step is found by AutomationId tabHeader plus the wizardstep tag.
                    ' It is independent of the wizard's layout and returned as a base
                    ' FrameworkElement.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"AutomationId=tabHeader", "XamlTag=wizardstep"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the BtnHostButton_21 element.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_21() As ArtOfTest.WebAii.Silverlight.UI.Button
                Get
                    ' The path leaves the validator subtree for the editor's HeaderGrid. It
                    ' selects the imagetextbutton with automationid SaveButton and returns the
                    ' inner button btnHost. This is typed as a Button so tests can invoke it
                    ' directly.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/grid[name=HeaderGrid]/stackpanel[0]/imagetextbutton[automationid=Save" + _
                                "Button]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the BtnHostButton_22 element.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_22() As ArtOfTest.WebAii.Silverlight.UI.Button
                Get
                    ' The path is identical to BtnHostButton_21's except that the imagetextbutton
                    ' is selected by automationid SaveAndCloseButton. Both properties end at an
                    ' inner button with the same automationid, btnHost, so the parent's id is what
                    ' distinguishes them.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/grid[name=HeaderGrid]/stackpanel[0]/imagetextbutton[automationid=Save" + _
                                "AndCloseButton]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item0Checkbox element.
            ''' </summary>
            Public ReadOnly Property Item0Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' The path goes into the general-details user control (ucGeneral) and selects
                    ' the checkbox in the first information control of its stack panel. It matches
                    ' by position, so adding an information control above it changes the result.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionseditgeneral[n" + _
                                "ame=ucGeneral]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyGener" + _
                                "al]/contentpresenter[0]/grid[0]/stackpanel[0]/informationcontrol[0]/grid[name=R" + _
                                "ootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TxtAddressLine1Textbox element.
            ''' </summary>
            Public ReadOnly Property TxtAddressLine1Textbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    ' The textbox is found by AutomationId txtAddressLine1 plus the textbox tag.
                    ' It resolves wherever the general section places the field, provided that
                    ' section is displayed.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)( _
                            New String() {"AutomationId=txtAddressLine1", "XamlTag=textbox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TxtPostalCodeTextbox element.
            ''' </summary>
            Public ReadOnly Property TxtPostalCodeTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    ' The postal code textbox is found by AutomationId and tag, the same
                    ' layout-independent way as the address line and city fields.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)( _
                            New String() {"AutomationId=txtPostalCode", "XamlTag=textbox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the TxtCityTextbox element.
            ''' </summary>
            Public ReadOnly Property TxtCityTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    ' The city textbox is found by AutomationId txtCity restricted to textbox
                    ' elements, and is returned as a TextBox wrapper.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)( _
                            New String() {"AutomationId=txtCity", "XamlTag=textbox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the CboAddressStateCieecombobox element.
            ''' </summary>
            Public ReadOnly Property CboAddressStateCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    ' The cieecombobox is matched by AutomationId cboAddressState. As with
                    ' cboSession, it is returned as a base FrameworkElement rather than a
                    ' combo-box wrapper.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)( _
                            New String() {"AutomationId=cboAddressState", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the ChkManageProgramsCheckbox element.
            ''' </summary>
            Public ReadOnly Property ChkManageProgramsCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' The checkbox is found by AutomationId chkManagePrograms plus the checkbox
                    ' tag. This avoids the long positional route that the neighbouring program
                    ' checkboxes depend on.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"AutomationId=chkManagePrograms", "XamlTag=checkbox"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item18Checkbox element.
            ''' </summary>
            Public ReadOnly Property Item18Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' The path goes into the programs user control and its itemscontrol named
                    ' chkSeasons, through the wrap panel wpPanel, and selects the checkbox in
                    ' contentpresenter[0]. Item19Checkbox and Item20Checkbox use indexes 1 and 2.
                    ' The three are told apart only by the order of entries in the items control.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=" + _
                                "ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram" + _
                                "]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresen" + _
                                "ter[0]/wrappanel[name=wpPanel]/contentpresenter[0]/checkbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item19Checkbox element.
            ''' </summary>
            Public ReadOnly Property Item19Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' This selects contentpresenter[1], the second entry in the chkSeasons wrap
                    ' panel. At least two entries must be present for the path to resolve.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=" + _
                                "ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram" + _
                                "]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresen" + _
                                "ter[0]/wrappanel[name=wpPanel]/contentpresenter[1]/checkbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Defines the Item20Checkbox element.
            ''' </summary>
            Public ReadOnly Property Item20Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    ' This selects contentpresenter[2], the third entry in the chkSeasons wrap
                    ' panel. It needs at least three entries, and it points at a different
                    ' checkbox if the entries are reordered.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)( _
                            New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/" + _
                                "border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/domest" + _
                                "icinstitutionedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=La" + _
                                "youtRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresente" + _
                                "r[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop" + _
                                "]/border[0]/contentpresenter[name=ContentTop]/domesticinstitutionsprogram[name=" + _
                                "ucPrograms]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=valNotifyProgram" + _
                                "]/contentpresenter[0]/grid[0]/grid[2]/itemscontrol[name=chkSeasons]/itemspresen" + _
                                "ter[0]/wrappanel[name=wpPanel]/contentpresenter[2]/checkbox[0]"})
                End Get
            End Property

        End Class

#End Region

    End Class
End Class
