' Gives tests typed handles to controls inside the Silverlight application hosted on
' BuildPolarisQA.aspx. Each read-only property passes find clauses to the container's Get(Of T),
' which searches the application's visual tree and returns the match as the requested wrapper
' type. Nothing is cached, so every property read runs a new search. Clauses take three forms: a
' full XamlPath from a root element, an AutomationId plus XamlTag pair, or a chained search split
' by "|". The positional indexes in the paths are zero-based, so adding or removing an earlier
' sibling in the UI makes a path fail or hit a different element.
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii.ElementRepository
Imports ArtOfTest.WebAii.TestTemplates
Imports Telerik.WebAii.Controls.Xaml
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI

Partial Public Class Pages

#Region "Page class for BuildPolarisQA.aspx"
    Partial Public Class PolarisBuildPolarisQAPage
        Inherits HtmlElementContainer

#Region "Child elements"

        Partial Public Class SilverlightAppElement
            Inherits XamlElementContainer
#Region "Child elements"
            ''' <summary>
            ''' Save button of the flag-type editor. The path runs from the root canvas through the
            ''' function-set window's fourth grid (grid[3]) and its button bar to the host button
            ''' inside the image-text button with automation id btnSave.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_7() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/flagtypeedit[0]/validatorsnotifycontrol[name=ValNotifyFlag]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Shares BtnHostButton_7's path up to the button bar and differs only in the
            ''' image-text button id, btnSaveAndClose. If the flag editor's layout changes, both
            ''' paths need the same prefix edit.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_9() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/flagtypeedit[0]/validatorsnotifycontrol[name=ValNotifyFlag]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Unlike the window paths, this path starts at contentpresenter[0] and not at the root
            ''' canvas. Under the StandardColors grid it takes itemscontrol[5] and c1colorbutton[0],
            ''' so it returns the checkered border of the first colour button in the sixth items
            ''' control.
            ''' </summary>
            Public ReadOnly Property Item75Border() As Border
                Get
                    Return Me.Get(Of Border)("XamlPath=/contentpresenter[0]/c1tabcontrol[name=Tabs]/grid[name=Root]/c1linepanel[name=LineOuter]/contentpresenter[0]/grid[0]/border[0]/border[0]/contentpresenter[name=SelectedItemContent]/stackpanel[0]/c1headeredcontentcontrol[1]/grid[0]/stackpanel[0]/contentpresenter[name=Content]/grid[0]/grid[name=StandardColors]/itemscontrol[5]/grid[0]/itemspresenter[0]/stackpanel[0]/c1colorbutton[0]/grid[0]/c1checkeredborder[0]/grid[0]/border[0]")
                End Get
            End Property
            ''' <summary>
            ''' Follows the same tab path as Item75Border, but under the first headered content
            ''' control and the ThemeColorsValues grid. Here itemscontrol[3] with c1colorbutton[2]
            ''' selects the third colour button in the fourth items control.
            ''' </summary>
            Public ReadOnly Property Item33Border() As Border
                Get
                    Return Me.Get(Of Border)("XamlPath=/contentpresenter[0]/c1tabcontrol[name=Tabs]/grid[name=Root]/c1linepanel[name=LineOuter]/contentpresenter[0]/grid[0]/border[0]/border[0]/contentpresenter[name=SelectedItemContent]/stackpanel[0]/c1headeredcontentcontrol[0]/grid[0]/stackpanel[0]/contentpresenter[name=Content]/grid[0]/grid[name=ThemeColorsValues]/itemscontrol[3]/grid[0]/itemspresenter[0]/stackpanel[0]/c1colorbutton[2]/grid[0]/c1checkeredborder[0]/grid[0]/border[0]")
                End Get
            End Property
            ''' <summary>
            ''' Two-stage search: the clauses before "|" find the scrollviewer by tag and automation
            ''' id, and the XamlPath after it is resolved from that element down to
            ''' radtreeviewitem[10], the eleventh item in the tree panel. If the tree's contents
            ''' change, this returns a different item.
            ''' </summary>
            Public ReadOnly Property Item10Radtreeviewitem() As RadTreeViewItem
                Get
                    Return Me.Get(Of RadTreeViewItem)("XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[10]")
                End Get
            End Property
            ''' <summary>
            ''' Save button of the personal-statement editor. Here the button bar is border[0], not
            ''' border[name=buttonbar] as in the flag and country editors, so paths cannot be copied
            ''' between editors unchanged.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_17() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/personalstatementedit[0]/validatorsnotifycontrol[name=valNotifyPersonalStatement]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' This editor's close button uses automation id btnSaveClose, not the btnSaveAndClose
            ''' used by the flag, season and country editors.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_18() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/personalstatementedit[0]/validatorsnotifycontrol[name=valNotifyPersonalStatement]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSaveClose]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Found only by automation id and tag, so no layout path is involved. It does rely on
            ''' cboProgramType naming one combobox in the application.
            ''' </summary>
            Public ReadOnly Property CboProgramTypeCombobox() As ComboBox
                Get
                    Return Me.Get(Of ComboBox)("AutomationId=cboProgramType", "XamlTag=combobox")
                End Get
            End Property
            ''' <summary>
            ''' Reaches the caret of the rich text box in the personal-statement editor through
            ''' uilayer[1], the second UI layer of the document presenter. It is typed as
            ''' FrameworkElement, so callers get only general element members.
            ''' </summary>
            Public ReadOnly Property Item0Caret() As FrameworkElement
                Get
                    Return Me.Get(Of FrameworkElement)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/personalstatementedit[0]/validatorsnotifycontrol[name=valNotifyPersonalStatement]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[name=LayoutRoot]/stackpanel[0]/genericvalidator[name=valStatementContent]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/cieerichtextbox[name=rtbStatementContent]/border[0]/grid[0]/radrichtextbox[name=rtbText]/border[0]/grid[0]/contentcontrol[name=ViewPresenter]/contentpresenter[0]/documentweblayoutpresenter[0]/border[0]/grid[0]/contentpresenter[0]/canvas[0]/uilayer[1]/contentpresenter[0]/canvas[0]/caret[0]")
                End Get
            End Property
            ''' <summary>
            ''' Same chained scrollviewer search as Item10Radtreeviewitem, with index 8, which is
            ''' the ninth tree item.
            ''' </summary>
            Public ReadOnly Property Item8Radtreeviewitem() As RadTreeViewItem
                Get
                    Return Me.Get(Of RadTreeViewItem)("XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[8]")
                End Get
            End Property
            ''' <summary>
            ''' Matched by automation id Increase and tag repeatbutton alone, with no path to narrow
            ''' which window the button belongs to.
            ''' </summary>
            Public ReadOnly Property IncreaseRepeatbutton() As RepeatButton
                Get
                    Return Me.Get(Of RepeatButton)("AutomationId=Increase", "XamlTag=repeatbutton")
                End Get
            End Property
            ''' <summary>
            ''' Save-and-close button of the season editor, which, like the personal-statement
            ''' editor, uses border[0] for its button bar.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_10() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/seasonedit[0]/validatorsnotifycontrol[name=valNotifySeason]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[0]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Located by automation id Text on a c1textboxbase tag and returned as a plain
            ''' FrameworkElement, so text-box members are not exposed through this property.
            ''' </summary>
            Public ReadOnly Property TextC1textboxbase() As FrameworkElement
                Get
                    Return Me.Get(Of FrameworkElement)("AutomationId=Text", "XamlTag=c1textboxbase")
                End Get
            End Property
            ''' <summary>
            ''' Text box of the second generic validator (genericvalidator[1]) in the season
            ''' editor's scrolling stack panel. The 0 in the property name counts the exposed boxes,
            ''' not the validator position.
            ''' </summary>
            Public ReadOnly Property Item0Textbox() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/seasonedit[0]/validatorsnotifycontrol[name=valNotifySeason]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/genericvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' Text box of genericvalidator[3], the fourth validator. The first and third
            ''' validators, [0] and [2], have no properties here.
            ''' </summary>
            Public ReadOnly Property Item1Textbox() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/seasonedit[0]/validatorsnotifycontrol[name=valNotifySeason]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/genericvalidator[3]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' Chained scrollviewer search ending at radtreeviewitem[6], the seventh tree item.
            ''' </summary>
            Public ReadOnly Property Item6Radtreeviewitem() As RadTreeViewItem
                Get
                    Return Me.Get(Of RadTreeViewItem)("XamlTag=scrollviewer", "automationid=ScrollViewer", "|", "XamlPath=/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[6]")
                End Get
            End Property
            ''' <summary>
            ''' Save-and-close button of the country editor, whose button bar is named buttonbar,
            ''' like the flag editor's.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_15() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSaveAndClose]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Save button of the country editor, on the same path as BtnHostButton_15 apart from
            ''' the btnSave id.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_16() As Button
                Get
                    Return Me.Get(Of Button)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[name=buttonbar]/stackpanel[0]/imagetextbutton[automationid=btnSave]/border[0]/button[automationid=btnHost]")
                End Get
            End Property
            ''' <summary>
            ''' Rectangle inside the window header's title thumb, reached through grid[name=Header]
            ''' rather than the content grid[3] that the editor paths use.
            ''' </summary>
            Public ReadOnly Property BackgroundGradientRectangle() As Rectangle
                Get
                    Return Me.Get(Of Rectangle)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[name=Header]/thumb[automationid=titleThumb]/grid[0]/border[name=Background]/grid[0]/rectangle[name=BackgroundGradient]")
                End Get
            End Property
            ''' <summary>
            ''' The country editor's text boxes sit under stringvalidator elements, not
            ''' genericvalidator, and here the leading digit in each name matches the index:
            ''' stringvalidator[0] is the first. The suffix keeps the name distinct from the season
            ''' editor's Item0Textbox.
            ''' </summary>
            Public ReadOnly Property Item0Textbox_4() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' Text box under stringvalidator[1], the second string validator in the country
            ''' editor.
            ''' </summary>
            Public ReadOnly Property Item1Textbox_1() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' Text box under stringvalidator[2], the third string validator.
            ''' </summary>
            Public ReadOnly Property Item2Textbox_0() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[2]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' Text box under stringvalidator[3], the fourth string validator. Inserting a
            ''' validator above it shifts all four of these properties.
            ''' </summary>
            Public ReadOnly Property Item3Textbox_0() As TextBox
                Get
                    Return Me.Get(Of TextBox)("XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/countryedit[0]/validatorsnotifycontrol[name=valNotifyCountry]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stringvalidator[3]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]")
                End Get
            End Property
            ''' <summary>
            ''' The three country checkboxes are found by automation id and tag only, so they
            ''' resolve wherever the checkbox sits in the tree.
            ''' </summary>
            Public ReadOnly Property ChkCountryOfBirthCheckbox() As CheckBox
                Get
                    Return Me.Get(Of CheckBox)("AutomationId=chkCountryOfBirth", "XamlTag=checkbox")
                End Get
            End Property
            ''' <summary>
            ''' Country-of-residence checkbox, found by id chkCountryOfResidence and tag checkbox,
            ''' with no path.
            ''' </summary>
            Public ReadOnly Property ChkCountryOfResidenceCheckbox() As CheckBox
                Get
                    Return Me.Get(Of CheckBox)("AutomationId=chkCountryOfResidence", "XamlTag=checkbox")
                End Get
            End Property
            ''' <summary>
            ''' Country-of-citizenship checkbox, found by id chkCountryOfCitizenship and tag
            ''' checkbox, with no path.
            ''' </summary>
            Public ReadOnly Property ChkCountryOfCitizenshipCheckbox() As CheckBox
                Get
                    Return Me.Get(Of CheckBox)("AutomationId=chkCountryOfCitizenship", "XamlTag=checkbox")
                End Get
            End Property
            ''' <summary>
            ''' Found by automation id btnUpload and plain tag button, unlike the save buttons,
            ''' which are reached through image-text buttons by full path.
            ''' </summary>
            Public ReadOnly Property BtnUploadButton() As Button
                Get
                    Return Me.Get(Of Button)("AutomationId=btnUpload", "XamlTag=button")
                End Get
            End Property
#End Region
        End Class
#End Region
    End Class
#End Region
End Class
