' Defines read-only properties that each find one control in a running Silverlight application and
' return it as a typed WebAii wrapper. Each getter passes an array of find-expression strings to
' the container's Get(Of T). A lone "|" entry splits the array into chained stages, and each stage
' is searched inside the element the previous stage found. Nothing is stored in this class, so
' every read repeats the whole lookup against the UI as it is at that moment. Positional XamlPath
' indexes and VirtualizedIndex values tie many properties to the current layout and row order, so
' a change in the visual tree can make them find a different control or none.
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Controls.HtmlControls.HtmlAsserts
Imports ArtOfTest.WebAii.TestTemplates
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.Common.Win32

Imports System
Imports Microsoft.VisualBasic
Imports System.ComponentModel

Partial Public Class Pages

    Partial Public Class PolarisBuildPolarisQAPage
        Inherits ArtOfTest.WebAii.TestTemplates.HtmlElementContainer
        
        Partial Public Class SilverlightAppElement
            Inherits ArtOfTest.WebAii.TestTemplates.XamlElementContainer 
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item22Checkbox_0() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' The search runs in five stages. It finds the ScrollViewer whose tag and
                    ' automation id both match, then follows the XamlPath to its
                    ' VirtualizingStackPanel and takes the item at VirtualizedIndex 5. Inside that
                    ' item it finds the "contentControl" content control and follows the path to
                    ' checkbox[1], the second checkbox, since indexes start at 0. The numbers in
                    ' this name and the next ten follow index × 4 + checkbox index + 1: here 5 × 4
                    ' + 1 + 1 = 22.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=5" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[1]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item27Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' This uses the same chain as Item22Checkbox_0 with two values changed:
                    ' VirtualizedIndex 6 and checkbox[2]. The pattern holds: 6 × 4 + 2 + 1 = 27.
                    ' For a sibling property, copy the chain and change only these two numbers.
                    ' Keep every "|" entry in place, because each one starts a new search scope.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=6" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[2]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item32Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' This takes the row at virtualized index 7 and checkbox[3], the highest
                    ' checkbox index these properties use: 7 × 4 + 3 + 1 = 32. The row is chosen
                    ' by its position among the panel's items. Inserting, removing or re-sorting
                    ' list rows therefore changes which record's checkbox comes back.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=7" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[3]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item33Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Index 8 with checkbox[0] gives 8 × 4 + 0 + 1 = 33. It is the first of four
                    ' properties, 33 to 36, that share row 8 and differ only in the final checkbox
                    ' index.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=8" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item34Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 8 with checkbox[1] gives 8 × 4 + 1 + 1 = 34. The search never reads the
                    ' property name, only the strings. Renaming the property leaves the lookup
                    ' unchanged, but editing a string quietly points it at another control.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=8" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[1]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item35Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 8 with checkbox[2] gives 35. The getter adds no handling of its own for
                    ' a failed search, so whatever Get does when nothing matches passes straight
                    ' to the caller.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=8" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[2]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item36Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 8 with checkbox[3] gives 36, which closes the group for index 8. All
                    ' eleven checkbox properties share the same stack panel path and content
                    ' control name. A change to the row's template structure therefore breaks all
                    ' of them together.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=8" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[3]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item37Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Index 9 starts the next group, with checkbox[0]: 9 × 4 + 0 + 1 = 37. No
                    ' result is kept between calls, so each read runs the full five-stage chain
                    ' again.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=9" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item38Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 9 with checkbox[1] gives 38. Because indexes are zero-based, index 9
                    ' needs at least ten items under the virtualizing panel.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=9" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[1]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item39Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 9 with checkbox[2] gives 39. It has the same structure and dependencies
                    ' as the other checkbox properties, differing only in these two numbers.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=9" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[2]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item40Checkbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Row 9 with checkbox[3] gives 9 × 4 + 3 + 1 = 40, the highest number in the
                    ' set. Rows 5 to 7 have one checkbox property each here, while rows 8 and 9
                    ' have all four positions.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/virtualizingstackpanel[0]" _
                                    , "|" _
                                    , "VirtualizedIndex=9" _
                                    , "|" _
                                    , "XamlTag=contentcontrol" _
                                    , "name=contentControl" _
                                    , "|" _
                                    , "XamlPath=/contentpresenter[0]/contentpresenter[name=contentPresenter]/listboxitem[0]/grid[0]/contentpresenter[0]/grid[0]/stackpanel[0]/checkbox[3]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item0Image() As ArtOfTest.WebAii.Silverlight.UI.Image 
                Get
                    ' This is a single-stage search whose XamlPath starts at the container's own
                    ' root. It runs through the docking navigation control and its border to the
                    ' grid named LayoutRoot, then takes image[0], the first image there. A bracket
                    ' with name= filters by that attribute, while a bare number selects by
                    ' position.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Image)(New String() {"XamlPath=/contentpresenter[0]/dockingnavigation[0]/border[0]/grid[name=LayoutRoot]/image[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item2Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem 
                Get
                    ' The search runs in two stages. It finds the ScrollViewer by tag and
                    ' automation id, then follows the path to the tree view panel and takes
                    ' radtreeviewitem[2], the third tree item directly under it. The result is the
                    ' Telerik RadTreeViewItem wrapper, so callers get tree-item members rather
                    ' than a plain element. The number in the name matches the path index, as with
                    ' the other Radtreeviewitem properties.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[2]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnRunSearchButton() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' One long XamlPath runs from the canvas through the function-set window, the
                    ' user editor and the validator controls to the btnRunSearch button inside the
                    ' multi-select list box mlstUserTypes. The string is split with "& _" at
                    ' arbitrary points, even inside words such as "bo" & "rder". Any edit must
                    ' keep the joined text exactly right. The full route is spelled out because
                    ' another property below targets a different button with the same btnRunSearch
                    ' id.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/useredit[0]/grid[name=LayoutRoot]/va" & _
                                    "lidatorsnotifycontrol[name=valNotifyUser]/contentpresenter[0]/validatorsdispatch[" & _
                                    "name=valReportDispatch]/grid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollco" & _
                                    "ntentpresenter[name=ScrollContentPresenter]/stackpanel[0]/usertypesvalidator[name=" & _
                                    "valUserTypes]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpr" & _
                                    "esenter[0]/multiselectlistbox[automationid=mlstUserTypes]/grid[0]/stackpanel[0]/bu" & _
                                    "tton[automationid=btnRunSearch]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property StaffTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock 
                Get
                    ' The search anchors on the border named GridContent, then walks the data grid
                    ' body to row presenter [6], its first cell, and that cell's first text block.
                    ' The match is purely positional: it returns the first cell of the seventh row
                    ' presenter, whatever text it holds. Sorting, filtering or scrolling the grid
                    ' changes what comes back.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"XamlTag=border" _
                                    , "name=GridContent" _
                                    , "|" _
                                    , "XamlPath=/grid[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[6]/grid[name=Root]/datagridcellspanel[name=Cells]/datagridcellpresenter[0]/grid[0]/grid[0]/contentpresenter[0]/textblock[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnRunSearchButton_2() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' This path shares BtnRunSearchButton's prefix up to the stack panel under the
                    ' scroll content presenter. It then goes into informationcontrol[4] and the
                    ' mlstRoles list box. Both paths end at button[automationid=btnRunSearch], so
                    ' only the route to each list box tells the two buttons apart.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/useredit[0]/grid[name=LayoutRoot]/va" & _
                                    "lidatorsnotifycontrol[name=valNotifyUser]/contentpresenter[0]/validatorsdispatch[" & _
                                    "name=valReportDispatch]/grid[0]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollco" & _
                                    "ntentpresenter[name=ScrollContentPresenter]/stackpanel[0]/informationcontrol[4]/gr" & _
                                    "id[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/multiselectlistb" & _
                                    "ox[automationid=mlstRoles]/grid[0]/stackpanel[0]/button[automationid=btnRunSearch]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property AdministratorTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock 
                Get
                    ' This uses the same anchor and route as StaffTextblock but row presenter [0],
                    ' so it returns the first row's first cell text block. The property name plays
                    ' no part in the match, and any row reordering changes the result.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"XamlTag=border" _
                                    , "name=GridContent" _
                                    , "|" _
                                    , "XamlPath=/grid[name=Root]/datagridmainpanel[name=Body]/datagridrowpresenter[0]/gr" & _
                                    "id[name=Root]/datagridcellspanel[name=Cells]/datagridcellpresenter[0]/grid[0]/gri" & _
                                    "d[0]/contentpresenter[0]/textblock[0]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property ChkIsStudyAbroadAdvisorCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' Both expressions sit in one stage with no "|" between them, so one element
                    ' must match the automation id and the checkbox tag together. No path is
                    ' given, so the control may be anywhere under the container and layout changes
                    ' do not affect the match.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"AutomationId=chkIsStudyAbroadAdvisor", "XamlTag=checkbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property ChkIsWriteInStudyAbroadAdvisorCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox 
                Get
                    ' This uses the same tag-plus-automation-id form as the previous checkbox,
                    ' differing only in the id. Unlike the positional checkbox properties above,
                    ' it keeps working through layout changes as long as the id stays the same.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"AutomationId=chkIsWriteInStudyAbroadAdvisor", "XamlTag=checkbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnHostButton_1() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' The path ends at the inner button btnHost inside the image-text button
                    ' btnSave. Several properties end in button[automationid=btnHost], so the
                    ' parent's btnSave id is what selects this button. It resolves only while the
                    ' user editor is the content of ContentElement.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/useredit[0]/grid[name=LayoutRoot]/va" & _
                                    "lidatorsnotifycontrol[name=valNotifyUser]/contentpresenter[0]/validatorsdispatch[" & _
                                    "name=valReportDispatch]/grid[0]/border[0]/stackpanel[0]/imagetextbutton[automation" & _
                                    "id=btnSave]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property LayoutRootGrid_0() As ArtOfTest.WebAii.Silverlight.UI.Grid 
                Get
                    ' This path is the shared prefix of the run-search and user-editor save button
                    ' paths, stopping at the user editor's LayoutRoot grid. A change to that
                    ' window or editor structure needs this path and every path built on the same
                    ' prefix updated together.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Grid)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/useredit[0]/grid[name=LayoutRoot]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnHostButton_2() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' The route matches BtnHostButton_1 except that the parent image-text button
                    ' is btnSaveAndClose. The inner btnHost id is shared, so only that parent id
                    ' separates the two buttons.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/useredit[0]/grid[name=LayoutRoot]/va" & _
                                    "lidatorsnotifycontrol[name=valNotifyUser]/contentpresenter[0]/validatorsdispatch[" & _
                                    "name=valReportDispatch]/grid[0]/border[0]/stackpanel[0]/imagetextbutton[automation" & _
                                    "id=btnSaveAndClose]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtFirstNameTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox 
                Get
                    ' Tag and automation id are matched together in one stage. The result comes
                    ' back as a TextBox wrapper, so callers read or enter its text through that
                    ' type.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtFirstName", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtLastNameTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox 
                Get
                    ' This follows the same one-stage form with id txtLastName. Reading the
                    ' property again always starts a new search rather than reusing an earlier
                    ' result.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtLastName", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtOfficePhoneTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox 
                Get
                    ' This finds the text box whose automation id is txtOfficePhone. There is no
                    ' layout path, so only the id and tag must stay stable for it to resolve.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtOfficePhone", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtMobilePhoneTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox 
                Get
                    ' This uses the same form with id txtMobilePhone. It differs from the office
                    ' phone field only in the id, since both share the textbox tag.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtMobilePhone", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtEmailTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox 
                Get
                    ' This finds the text box with automation id txtEmail, using the same
                    ' tag-and-id pair as the other text fields in this editor.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtEmail", "XamlTag=textbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property CboOrganizationCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement 
                Get
                    ' The cieecombobox tag is fetched as the general FrameworkElement type.
                    ' Callers therefore work through general element members, not
                    ' combo-box-specific ones.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboOrganization", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtPasswordPasswordbox() As ArtOfTest.WebAii.Silverlight.UI.PasswordBox 
                Get
                    ' The result is returned as a PasswordBox wrapper, matched by automation id
                    ' txtPassword and the passwordbox tag together.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.PasswordBox)(New String() {"AutomationId=txtPassword", "XamlTag=passwordbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property TxtConfirmPassPasswordbox() As ArtOfTest.WebAii.Silverlight.UI.PasswordBox 
                Get
                    ' Both password fields share the passwordbox tag, so the id txtConfirmPass is
                    ' the only thing separating this box from TxtPasswordPasswordbox.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.PasswordBox)(New String() {"AutomationId=txtConfirmPass", "XamlTag=passwordbox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property CboProgramLocationCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement 
                Get
                    ' This uses the same FrameworkElement form as the organization combo box,
                    ' differing only in the id cboProgramLocation.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboProgramLocation", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item14Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem 
                Get
                    ' This uses the same two-stage chain as Item2Radtreeviewitem with index 14,
                    ' the fifteenth tree item directly under the panel. It needs at least fifteen
                    ' such items present to resolve.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[14]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnHostButton_5() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' The path has the same window prefix, but here ContentElement holds
                    ' domesticinstitutionsfeetypeedit. The route goes through its LabelWrapPanel
                    ' and HeaderGrid to the btnHost inside the SaveButton image-text button. It
                    ' resolves only while that editor is displayed.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/domesticinstitutionsfeetypeedit[0]/b" & _
                                    "order[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=Heade" & _
                                    "rGrid]/stackpanel[0]/imagetextbutton[automationid=SaveButton]/border[0]/button[aut" & _
                                    "omationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnHostButton_6() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' This uses the same editor and header route as BtnHostButton_5, but the
                    ' parent image-text button is SaveAndCloseButton. That parent id is the only
                    ' difference between the two.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/domesticinstitutionsfeetypeedit[0]/b" & _
                                    "order[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=Heade" & _
                                    "rGrid]/stackpanel[0]/imagetextbutton[automationid=SaveAndCloseButton]/border[0]/bu" & _
                                    "tton[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item13Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem 
                Get
                    ' This uses the same tree chain with index 13, the fourteenth tree item
                    ' directly under the panel. The position, not the item's text, decides the
                    ' match.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[13]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BtnHostButton_8() As ArtOfTest.WebAii.Silverlight.UI.Button 
                Get
                    ' The header layout matches BtnHostButton_6, but under
                    ' applicationstatuschangereasonedit. The concatenation splits "[0" from "]"
                    ' more than once, so brackets must still join exactly after any edit.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/bo" & _
                                    "rder[0]/contentpresenter[name=ContentElement]/applicationstatuschangereasonedit[0" & _
                                    "]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=He" & _
                                    "aderGrid]/stackpanel[0]/imagetextbutton[automationid=SaveAndCloseButton]/border[0" & _
                                    "]/button[automationid=btnHost]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property ContentDockPanelDockingpanel() As ArtOfTest.WebAii.Silverlight.FrameworkElement 
                Get
                    ' The match uses the Name attribute rather than AutomationId, together with
                    ' the dockingpanel tag. The result is returned as a FrameworkElement.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"Name=ContentDockPanel", "XamlTag=dockingpanel"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property CboStatusCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement 
                Get
                    ' This finds the cieecombobox with automation id cboStatus, returned as a
                    ' general FrameworkElement like the other combo boxes here.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboStatus", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property CboBasedOnCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement 
                Get
                    ' This uses the same form with id cboBasedOn. Since no path is given, it
                    ' resolves wherever in the container that id and tag appear together.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboBasedOn", "XamlTag=cieecombobox"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property BradAndrewsTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock 
                Get
                    ' The match goes by a text-content expression plus the textblock tag; the
                    ' leading "^" makes it a starts-with match. The property name does not reflect
                    ' the text searched for. If the displayed text changes in the app, the lookup
                    ' fails.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"TextContent=^Sam Fielding; C", "XamlTag=textblock"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Item12Radtreeviewitem() As Telerik.WebAii.Controls.Xaml.RadTreeViewItem 
                Get
                    ' This uses the same tree chain with index 12, the thirteenth tree item
                    ' directly under the panel. It is one of four tree-item properties that differ
                    ' only in this index.
                    Return Me.Get(Of Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlTag=scrollviewer" _
                                    , "automationid=ScrollViewer" _
                                    , "|" _
                                    , "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[12]"})
                End Get
            End Property
            
            ''' <summary>
            ''' Apply searchProperty on Controls member to search for control
            ''' </summary>
            Public ReadOnly Property Rectangle1Rectangle() As ArtOfTest.WebAii.Silverlight.UI.Rectangle 
                Get
                    ' The path runs through the tab control Tabs into its SelectedItemContent, so
                    ' only the currently selected tab is searched and the right tab must be
                    ' selected first. From there it takes the second headered content control, the
                    ' StandardColors grid, itemscontrol[1] and the first color button. It ends at
                    ' the rectangle named rectangle1 inside that button.
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"XamlPath=/contentpresenter[0]/c1tabcontrol[name=Tabs]/grid[name=Root]/c1linepanel[name=LineOut" & _
                                    "er]/contentpresenter[0]/grid[0]/border[0]/border[0]/contentpresenter[name=Selected" & _
                                    "ItemContent]/stackpanel[0]/c1headeredcontentcontrol[1]/grid[0]/stackpanel[0]/conte" & _
                                    "ntpresenter[name=Content]/grid[0]/grid[name=StandardColors]/itemscontrol[1]/grid[0" & _
                                    "]/itemspresenter[0]/stackpanel[0]/c1colorbutton[0]/grid[0]/rectangle[name=rectangl" & _
                                    "e1]"})
                End Get
            End Property
        End Class
    End Class
End Class
