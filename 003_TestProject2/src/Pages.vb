' Maps named properties onto elements of a Silverlight application hosted in a web page, so tests
' can reach controls through one page object instead of repeating find expressions. Access flows
' from the outer class, which holds the test manager, to a page object built on the active
' browser's finder. From there it goes to the Silverlight application element, whose properties
' each run a XAML find expression against that application's visual tree. No element is cached:
' every property access builds a fresh wrapper or runs a fresh search, so results reflect the live
' tree at that moment. Many expressions share long path prefixes, so a layout change usually means
' editing several properties together.
Imports ArtOfTest.Common
Imports ArtOfTest.WebAii
Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Silverlight

Partial Public Class Pages
    
    ''' <summary>
    ''' Set once by the constructor and only read by the page property below, which uses it to reach
    ''' whichever browser is active when the property is accessed.
    ''' </summary>
    Dim _manager As Core.Manager
    
    ''' <summary>
    ''' Stores the manager without checking it, so a Nothing manager shows up only when the page
    ''' property dereferences it.
    ''' </summary>
    Public Sub New(ByVal manager As Core.Manager)
        Me._manager = manager
    End Sub
    
    ''' <summary>
    ''' Each access wraps the active browser's finder in a new page object. If the test switches
    ''' browsers between accesses, later lookups go to the newly active browser, not the one used
    ''' before.
    ''' </summary>
    Public ReadOnly Property PolarisBuildPolarisQA() As PolarisBuildPolarisQAPage
        Get
            Return New PolarisBuildPolarisQAPage(_manager.ActiveBrowser.Find)
        End Get
    End Property
    
    Partial Public Class PolarisBuildPolarisQAPage
        Inherits TestTemplates.HtmlElementContainer
        
        ''' <summary>
        ''' Hands the finder to the HTML container base, whose Get method the SilverlightApp
        ''' property uses to resolve its find expression on the page.
        ''' </summary>
        Public Sub New(ByVal find As Core.Find)
            MyBase.New(find)
        End Sub
        
        ''' <summary>
        ''' Resolves the Silverlight plug-in in three steps that must run in this order: locate the
        ''' host object tag, turn it into an index among the browser's Silverlight applications,
        ''' then pick that application and pass its visual finder to the XAML wrapper.
        ''' </summary>
        Public ReadOnly Property SilverlightApp() As SilverlightAppElement
            Get
                ' The "|" entry chains the search: the first part finds the div with id
                ' silverlightControlHost, then the object tag is looked for only inside that div,
                ' so an object tag elsewhere on the page cannot match.
                Dim uiHtmlDiv As HtmlControl = Me.Get(Of HtmlControl)(New String() {"tagname=div", "id=silverlightControlHost", "|", "tagname=object"})
                ' The index is computed against the same OwnerBrowser whose application list is
                ' indexed on the next line. Taking the list from another browser would pair this
                ' index with the wrong collection.
                Dim siIndex As Integer = SilverlightAppFinder.GetSilverlightAppIndex(uiHtmlDiv.OwnerBrowser, _
                        uiHtmlDiv)
                ' Only the application's Find is kept, so the returned element searches within
                ' that one application's visual tree rather than the HTML page.
                Return New SilverlightAppElement(SilverlightAppFinder.SilverlightApps(uiHtmlDiv.OwnerBrowser)(siIndex).Find)
            End Get
        End Property
        
        Partial Public Class SilverlightAppElement
            Inherits TestTemplates.XamlElementContainer
            
            ''' <summary>
            ''' Every property below calls the XAML container's Get with this finder, so all their
            ''' searches are scoped to the single Silverlight application chosen by SilverlightApp.
            ''' </summary>
            Public Sub New(ByVal find As Silverlight.VisualFind)
                MyBase.New(find)
            End Sub
            
            ''' <summary>
            ''' Absolute XamlPath from the root canvas. Each step names a tag, optionally narrowed
            ''' by a name or by a [n] position among same-tag siblings, counted from 0 as the many
            ''' [0] steps show. The path starts under the same usertypeselector[0] that
            ''' Item0Usertypeselector returns, so both must change together if that window moves.
            ''' </summary>
            Public ReadOnly Property Item29Grid() As Silverlight.UI.Grid
                Get
                    Return Me.Get(Of Silverlight.UI.Grid)(New String() {"XamlPath=/canvas[0]/usertypeselector[0]/grid[name=VisualRoot]/grid[3]/border[" & _
                            "name=innerShape]/border[0]/contentpresenter[name=ContentElement]/grid[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' The ^ in TextContent matches text that begins with the given fragment, so the block
            ''' is found even if the rest of its wording changes. XamlTag must also hold, so only
            ''' text blocks qualify.
            ''' </summary>
            Public ReadOnly Property SelectTheTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=^Select the logi", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Lookups by automation id and tag do not depend on where the control sits in the
            ''' tree, so they survive layout changes that break the XamlPath-based properties.
            ''' </summary>
            Public ReadOnly Property IcUserTypesCombobox() As Silverlight.UI.ComboBox
                Get
                    Return Me.Get(Of Silverlight.UI.ComboBox)(New String() {"AutomationId=icUserTypes", "XamlTag=combobox"})
                End Get
            End Property
            
            Public ReadOnly Property BtnContinueButton() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"AutomationId=btnContinue", "XamlTag=button"})
                End Get
            End Property
            
            ''' <summary>
            ''' Chained search: first the radpanegroup whose automation id is workHost, then the
            ''' XamlPath after "|" is resolved relative to that element rather than from the root
            ''' canvas.
            ''' </summary>
            Public ReadOnly Property RootBorder() As Silverlight.UI.Border
                Get
                    Return Me.Get(Of Silverlight.UI.Border)(New String() {"XamlTag=radpanegroup", "automationid=workHost", "|", "XamlPath=/grid[0]/contentcontrol[name=Cont" & _
                            "entBackground]/border[name=Root]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Exact text match with no ^ prefix, so a text block whose text merely starts with
            ''' this word does not match.
            ''' </summary>
            Public ReadOnly Property PolarisTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=Polaris", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Resolved relative to the ItemsContainer border. radpane[1] is the second pane in the
            ''' tab strip, while Item2Radpane takes pane [0] under a different scroll-viewer anchor.
            ''' </summary>
            Public ReadOnly Property Item1Radpane() As Telerik.WebAii.Controls.Xaml.RadPane
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadPane)(New String() {"XamlTag=border", "name=ItemsContainer", "|", "XamlPath=/itemspresenter[name=ItemsPr" & _
                            "esenterElement]/tabstrippanel[0]/radpane[1]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Shares its anchor and path with Item5Radtreeviewitem except for the last index, so
            ''' [1] and [5] pick the second and sixth tree items under the same panel. Inserting
            ''' items ahead of them shifts which item each property returns.
            ''' </summary>
            Public ReadOnly Property Item1Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPr" & _
                            "esenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[1]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Found by Name and tag at any depth in the application, so it is unaffected by the
            ''' surrounding layout.
            ''' </summary>
            Public ReadOnly Property GridContentBorder() As Silverlight.UI.Border
                Get
                    Return Me.Get(Of Silverlight.UI.Border)(New String() {"Name=GridContent", "XamlTag=border"})
                End Get
            End Property
            
            ''' <summary>
            ''' Anchored on the scroll viewer with automation id ScrollViewerElement, not the
            ''' ScrollViewer anchor the tree-view properties use. Pane [0] is the first tab in that
            ''' strip.
            ''' </summary>
            Public ReadOnly Property Item2Radpane() As Telerik.WebAii.Controls.Xaml.RadPane
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadPane)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewerElement", "|", "XamlPath=/scrollcontentpresenter[name=ScrollContentPresente" & _
                            "r]/itemspresenter[name=ItemsPresenterElement]/tabstrippanel[0]/radpane[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Reaches the inner button of the btnNew image-text button inside the actionPanel
            ''' actions panel. BtnNewImagetextbutton uses the same anchor and stops one level
            ''' higher, at the image-text button itself.
            ''' </summary>
            Public ReadOnly Property BtnHostButton() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlTag=actionspanel", "name=actionPanel", "|", "XamlPath=/border[0]/grid[0]/stackpanel[0]/imagetextbu" & _
                            "tton[automationid=btnNew]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' This path up to grid LayoutRoot is the shared prefix of ProgramTypeTextblock,
            ''' BtnHostButton_0 and BtnHostButton_4, so a structural change above LayoutRoot means
            ''' updating all four properties.
            ''' </summary>
            Public ReadOnly Property LayoutRootGrid() As Silverlight.UI.Grid
                Get
                    Return Me.Get(Of Silverlight.UI.Grid)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/programtypeedit[0]/valid" & _
                            "atorsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validatorsdis" & _
                            "patch[name=valDispatch]/grid[name=LayoutRoot]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Applies the RadWindow wrapper to whatever element sits at this path, here the first
            ''' functionsetcontrolwindow on the root canvas. The long functionsetcontrolwindow paths
            ''' below all start here.
            ''' </summary>
            Public ReadOnly Property Item0Functionsetcontrolwindow() As Telerik.WebAii.Controls.Xaml.RadWindow
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadWindow)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Continues LayoutRootGrid's path through a scroll viewer to the first text block of
            ''' the first stack panel. Any extra grid or panel inserted along that chain stops the
            ''' match.
            ''' </summary>
            Public ReadOnly Property ProgramTypeTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[nam" & _
                            "e=innerShape]/border[0]/contentpresenter[name=ContentElement]/programtypeedit[0" & _
                            "]/validatorsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validat" & _
                            "orsdispatch[name=valDispatch]/grid[name=LayoutRoot]/scrollviewer[0]/border[0]/gr" & _
                            "id[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/grid[0]/stackp" & _
                            "anel[0]/textblock[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Exactly BtnHostButton_3's path plus /grid[0]/border[name=PressedBorder], so this
            ''' reaches a part inside that button's template and both break together.
            ''' </summary>
            Public ReadOnly Property PressedBorderBorder() As Silverlight.UI.Border
                Get
                    Return Me.Get(Of Silverlight.UI.Border)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/scrollviewer[0]/border[0]" & _
                            "/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/programtypeedit[0]/" & _
                            "validatorsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validator" & _
                            "sdispatch[name=valDispatch]/grid[name=LayoutRoot]/border[name=buttonbar]/stackpa" & _
                            "nel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHo" & _
                            "st]/grid[0]/border[name=PressedBorder]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Differs from BtnHostButton_0 only by a scrollviewer, border, grid and
            ''' scrollcontentpresenter layer above programtypeedit. Each of the two paths matches
            ''' only one of these two layouts of the window.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_3() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/scrollviewer[0]/border[0]" & _
                            "/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/programtypeedit[0]/" & _
                            "validatorsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validator" & _
                            "sdispatch[name=valDispatch]/grid[name=LayoutRoot]/border[name=buttonbar]/stackpa" & _
                            "nel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHo" & _
                            "st]"})
                End Get
            End Property
            
            ''' <summary>
            ''' The btnSave button reached without the scroll-viewer layer. BtnHostButton_4 follows
            ''' the same path but names btnSaveAndClose at the image-text button step.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_0() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/programtypeedit[0]/valida" & _
                            "torsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validatorsdispa" & _
                            "tch[name=valDispatch]/grid[name=LayoutRoot]/border[name=buttonbar]/stackpanel[0]" & _
                            "/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Uses radwindow[0] under the root canvas instead of functionsetcontrolwindow[0] or
            ''' usertypeselector[0], so it matches only while a radwindow is the first of its tag on
            ''' the canvas.
            ''' </summary>
            Public ReadOnly Property InnerShapeBorder() As Silverlight.UI.Border
                Get
                    Return Me.Get(Of Silverlight.UI.Border)(New String() {"XamlPath=/canvas[0]/radwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Starts-with text match, as in SelectTheTextblock, so only the opening fragment has
            ''' to stay stable.
            ''' </summary>
            Public ReadOnly Property BeforeThisTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=^Before this Pro", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing here restricts the search to one dialog: any button with automation id OK in
            ''' the application can match.
            ''' </summary>
            Public ReadOnly Property OKButton() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"AutomationId=OK", "XamlTag=button"})
                End Get
            End Property
            
            ''' <summary>
            ''' Same path as BtnHostButton_0 up to the image-text button step, which here is
            ''' btnSaveAndClose.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_4() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/programtypeedit[0]/valida" & _
                            "torsnotifycontrol[name=valNotifyProgramType]/contentpresenter[0]/validatorsdispa" & _
                            "tch[name=valDispatch]/grid[name=LayoutRoot]/border[name=buttonbar]/stackpanel[0]" & _
                            "/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btn" & _
                            "Host]"})
                End Get
            End Property
            
            ''' <summary>
            ''' This and the next two text boxes are found by automation id and tag anywhere in the
            ''' application, so they match whichever open editor carries those ids.
            ''' </summary>
            Public ReadOnly Property TxtLongNameTextbox() As Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of Silverlight.UI.TextBox)(New String() {"AutomationId=txtLongName", "XamlTag=textbox"})
                End Get
            End Property
            
            Public ReadOnly Property TxtCodeTextbox() As Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of Silverlight.UI.TextBox)(New String() {"AutomationId=txtCode", "XamlTag=textbox"})
                End Get
            End Property
            
            Public ReadOnly Property TxtDescriptionTextbox() As Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of Silverlight.UI.TextBox)(New String() {"AutomationId=txtDescription", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Returned as the general FrameworkElement type, so callers get only the members that
            ''' base type offers, not combo-box-specific ones. The same holds for
            ''' CboIsActiveCieecombobox and CboCountryCieecombobox.
            ''' </summary>
            Public ReadOnly Property CboDivisionCieecombobox() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=cboDivision", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            Public ReadOnly Property CboIsActiveCieecombobox() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=cboIsActive", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Root of the window whose content grid Item29Grid reaches through a longer path.
            ''' </summary>
            Public ReadOnly Property Item0Usertypeselector() As Telerik.WebAii.Controls.Xaml.RadWindow
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadWindow)(New String() {"XamlPath=/canvas[0]/usertypeselector[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Sixth tree item under the same anchor and panel as Item1Radtreeviewitem.
            ''' </summary>
            Public ReadOnly Property Item5Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPr" & _
                            "esenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[5]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Exact text match on the full text NAME.
            ''' </summary>
            Public ReadOnly Property NAMETextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=NAME", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Automation id and tag only, so any btnRunSearch button in the application can match.
            ''' </summary>
            Public ReadOnly Property BtnRunSearchButton_3() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"AutomationId=btnRunSearch", "XamlTag=button"})
                End Get
            End Property
            
            ''' <summary>
            ''' Found by Name alone at any depth. PARTRootPanelGrid_1 instead anchors on the
            ''' PART_ItemsScrollViewer scroll viewer first, which narrows the match when several
            ''' grids share this name.
            ''' </summary>
            Public ReadOnly Property PARTRootPanelGrid_0() As Silverlight.UI.Grid
                Get
                    Return Me.Get(Of Silverlight.UI.Grid)(New String() {"Name=PART_RootPanel", "XamlTag=grid"})
                End Get
            End Property
            
            ''' <summary>
            ''' Same anchor and path as Item0Gridviewcell, extended through
            ''' /grid[0]/contentpresenter/textblock[0]. It yields the text block inside the first
            ''' cell of the first row element present in that panel, so the row it reads depends on
            ''' which rows the panel currently holds.
            ''' </summary>
            Public ReadOnly Property ACode201010Textblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"XamlTag=gridviewvirtualizingpanel", "automationid=PART_GridViewVirtualizingPanel", "|", "XamlPath=/gridviewrow[0]/border[0]/selectivescrollinggrid[name=grid]/dat" & _
                            "acellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridvie" & _
                            "wcellspanel[0]/gridviewcell[0]/grid[0]/contentpresenter[name=PART_ContentPresen" & _
                            "ter]/textblock[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Anchored on the grid view's virtualizing panel by automation id, then the first cell
            ''' of the first row inside it.
            ''' </summary>
            Public ReadOnly Property Item0Gridviewcell() As Telerik.WebAii.Controls.Xaml.GridViewCell
                Get
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.GridViewCell)(New String() {"XamlTag=gridviewvirtualizingpanel", "automationid=PART_GridViewVirtualizingPanel", "|", "XamlPath=/gridviewrow[0]/border[0]/selectivescrollinggrid[name=grid]/dat" & _
                            "acellspresenter[name=PART_DataCellsPresenter]/grid[0]/itemspresenter[0]/gridvie" & _
                            "wcellspanel[0]/gridviewcell[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' The path runs through programlocationedit rather than programtypeedit, so it matches
            ''' only while that editor fills the window. Item0Wizardstep extends this path down to
            ''' the first wizard step.
            ''' </summary>
            Public ReadOnly Property Item0Wizardcontrol() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[na" & _
                            "me=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocatione" & _
                            "dit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/valid" & _
                            "atorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpres" & _
                            "enter[0]/grid[0]/wizardcontrol[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Step found by automation id, so it does not depend on where the step sits in the tab
            ''' panel. TabHousingWizardstep follows the same pattern.
            ''' </summary>
            Public ReadOnly Property TabReadingsWizardstep() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=tabReadings", "XamlTag=wizardstep"})
                End Get
            End Property
            
            ''' <summary>
            ''' Chained search: the grid scroll viewer PART_ItemsScrollViewer first, then its direct
            ''' PART_RootPanel grid.
            ''' </summary>
            Public ReadOnly Property PARTRootPanelGrid_1() As Silverlight.UI.Grid
                Get
                    Return Me.Get(Of Silverlight.UI.Grid)(New String() {"XamlTag=gridviewscrollviewer", "automationid=PART_ItemsScrollViewer", "|", "XamlPath=/grid[name=PART_RootPanel]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Outer image-text button whose inner host button BtnHostButton reaches from the same
            ''' anchor.
            ''' </summary>
            Public ReadOnly Property BtnNewImagetextbutton() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"XamlTag=actionspanel", "name=actionPanel", "|", "XamlPath=/border[0]/grid[0]/stackpanel[0]/imagetextbu" & _
                            "tton[automationid=btnNew]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Save button in the readingsedit header grid. BtnHostButton_20 differs only by
            ''' SaveAndCloseButton, and BtnHostButton_11 and _12 repeat the same pair under
            ''' programlocationedit.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_19() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/readingsedit[0]/border[0" & _
                            "]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=HeaderGrid" & _
                            "]/stackpanel[0]/imagetextbutton[automationid=SaveButton]/border[0]/button[automa" & _
                            "tionid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Same path as BtnHostButton_19 except for the SaveAndCloseButton image-text button
            ''' step.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_20() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/readingsedit[0]/border[0" & _
                            "]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=HeaderGrid" & _
                            "]/stackpanel[0]/imagetextbutton[automationid=SaveAndCloseButton]/border[0]/butto" & _
                            "n[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Matches only while programlocationedit fills the window, mirroring BtnHostButton_19
            ''' under readingsedit.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_11() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/bo" & _
                            "rder[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=Head" & _
                            "erGrid]/stackpanel[0]/imagetextbutton[automationid=SaveButton]/border[0]/button[" & _
                            "automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Same path as BtnHostButton_11 except for the SaveAndCloseButton image-text button
            ''' step.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_12() As Silverlight.UI.Button
                Get
                    Return Me.Get(Of Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=inner" & _
                            "Shape]/border[0]/contentpresenter[name=ContentElement]/programlocationedit[0]/bo" & _
                            "rder[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=Head" & _
                            "erGrid]/stackpanel[0]/imagetextbutton[automationid=SaveAndCloseButton]/border[0]" & _
                            "/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Found by automation id and tag anywhere, like the other text-box properties.
            ''' </summary>
            Public ReadOnly Property TxtTitleTextbox() As Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of Silverlight.UI.TextBox)(New String() {"AutomationId=txtTitle", "XamlTag=textbox"})
                End Get
            End Property
            
            Public ReadOnly Property TxtLocationTextbox() As Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of Silverlight.UI.TextBox)(New String() {"AutomationId=txtLocation", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Returned as FrameworkElement, so callers work through that base type rather than a
            ''' typed text-box wrapper.
            ''' </summary>
            Public ReadOnly Property TxtQuickSearchWatermarkedtextbox_0() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=txtQuickSearch", "XamlTag=watermarkedtextbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' First wizardstep in the TabPanelTop panel inside Item0Wizardcontrol's path. The step
            ''' order in that panel decides which step this returns, unlike the steps found by
            ''' automation id.
            ''' </summary>
            Public ReadOnly Property Item0Wizardstep() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[na" & _
                            "me=innerShape]/border[0]/contentpresenter[name=ContentElement]/programlocatione" & _
                            "dit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/valid" & _
                            "atorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpres" & _
                            "enter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/tabpanel[name=T" & _
                            "abPanelTop]/wizardstep[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Exact text match, so any change to this wording stops the lookup.
            ''' </summary>
            Public ReadOnly Property HousingTypesTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=Housing Types", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Exact text match on Readings.
            ''' </summary>
            Public ReadOnly Property ReadingsTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=Readings", "XamlTag=textblock"})
                End Get
            End Property
            
            Public ReadOnly Property CboCountryCieecombobox() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=cboCountry", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Found by automation id, so reordering the wizard steps does not change the result.
            ''' </summary>
            Public ReadOnly Property TabHousingWizardstep() As Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of Silverlight.FrameworkElement)(New String() {"AutomationId=tabHousing", "XamlTag=wizardstep"})
                End Get
            End Property
            
            ''' <summary>
            ''' Starts-with text match on the opening fragment only.
            ''' </summary>
            Public ReadOnly Property ClickHereToTextblock() As Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of Silverlight.UI.TextBlock)(New String() {"TextContent=^Click here to a", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Chained search: the add-new row found by automation id PART_AddNewRow, then the
            ''' first border inside its PART_IndicatorPresenter border.
            ''' </summary>
            Public ReadOnly Property Item121Border() As Silverlight.UI.Border
                Get
                    Return Me.Get(Of Silverlight.UI.Border)(New String() {"XamlTag=gridviewnewrow", "automationid=PART_AddNewRow", "|", "XamlPath=/selectivescrollinggrid[name=grid]/border[name=PART_IndicatorPresenter]/bor" & _
                            "der[0]"})
                End Get
            End Property
        End Class
    End Class
End Class
