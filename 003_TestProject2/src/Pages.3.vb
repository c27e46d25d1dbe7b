' Locates Silverlight UI elements of a program-editing window so automated UI tests can reach them
' through typed, read-only properties on a nested XAML element container. Every getter builds an
' array of find expressions and passes it to the container's inherited Get(Of T), so this class
' keeps no reference to any found element and the lookup happens inside Get on every read. Most
' locators spell out an absolute XamlPath from the root canvas through indexed and named nodes. A
' few match on AutomationId, Name or TextContent together with XamlTag instead. Because every
' enclosing class is declared Partial, more properties for the same page and application can be
' added in other declarations without touching these.
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Controls.HtmlControls
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii.TestTemplates
Imports ArtOfTest.WebAii.Silverlight
Imports ArtOfTest.WebAii.Silverlight.UI
Imports ArtOfTest.Common

Partial Public Class Pages

    Partial Public Class PolarisBuildPolarisQAPage
        Inherits ArtOfTest.WebAii.TestTemplates.HtmlElementContainer

        Partial Public Class SilverlightAppElement
            Inherits ArtOfTest.WebAii.TestTemplates.XamlElementContainer

            ''' <summary>
            ''' Reaches the first border inside TemplateTop of the tabProgram tab control in the
            ''' programedit view. Positional segments such as grid[3] and border[0] mean that
            ''' inserting a sibling earlier in the tree shifts the match to a different node.
            ''' </summary>
            Public ReadOnly Property Item74Border() As ArtOfTest.WebAii.Silverlight.UI.Border
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Targets the btnNew image-text button in the actionPanelProgramDetails actions panel
            ''' of the programedit view. The path continues past the imagetextbutton, through its
            ''' border[0], to its inner button with automation id btnHost, so the returned wrapper
            ''' is that Button rather than the custom control.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_14() As ArtOfTest.WebAii.Silverlight.UI.Button
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/border[0]/stackpanel[0]/actionspanel[name=actionPanelProgramDetails]/border[0]/grid[0]/stackpanel[0]/imagetextbutton[automationid=btnNew]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property

            ''' <summary>
            ''' Goes to the deepest text element of the nbYear c1numericbox: through its Border_text
            ''' border, the c1textboxbase with automation id Text, and its scroll viewer down to
            ''' textboxview[0]. The route is shared with DecreaseRepeatbutton as far as the numeric
            ''' box's grid[name=Root]/grid[0]. The element is returned as a plain FrameworkElement,
            ''' with no typed wrapper.
            ''' </summary>
            Public ReadOnly Property Item0Textboxview_1() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/c1numericbox[name=nbYear]/grid[name=Root]/grid[0]/border[name=Border_text]/c1textboxbase[automationid=Text]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ContentElement]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/textboxview[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the wizard control inside programdetailsedit. The wizard-step properties
            ''' extend exactly this path with
            ''' grid[0]/grid[name=TemplateTop]/tabpanel[name=TabPanelTop]/wizardstep[n].
            ''' </summary>
            Public ReadOnly Property Item0Wizardcontrol_1() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Selects wizardstep[1], the second step header in TabPanelTop, since indexes count
            ''' from zero. Item0Wizardstep_0, Item2Wizardstep and Item3Wizardstep differ only in
            ''' this index, so reordering the steps changes which step each property returns.
            ''' </summary>
            Public ReadOnly Property Item1Wizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/tabpanel[name=TabPanelTop]/wizardstep[1]"})
                End Get
            End Property

            ''' <summary>
            ''' Matched by the exact displayed text "Is active?" together with the textblock tag,
            ''' not by position in the tree. It therefore depends on that wording rather than on the
            ''' layout.
            ''' </summary>
            Public ReadOnly Property IsACTIVETextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"TextContent=Is active?", "XamlTag=textblock"})
                End Get
            End Property

            ''' <summary>
            ''' Selects wizardstep[2], the third step header. The path is otherwise identical to
            ''' Item1Wizardstep.
            ''' </summary>
            Public ReadOnly Property Item2Wizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/tabpanel[name=TabPanelTop]/wizardstep[2]"})
                End Get
            End Property

            ''' <summary>
            ''' Selects wizardstep[3], the fourth step header. Together with the other three
            ''' wizard-step properties, it covers indexes 0 through 3.
            ''' </summary>
            Public ReadOnly Property Item3Wizardstep() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/tabpanel[name=TabPanelTop]/wizardstep[3]"})
                End Get
            End Property

            ''' <summary>
            ''' Targets the btnHost inner button of the SaveButton image-text button in HeaderGrid.
            ''' HeaderGrid is a sibling of ValidatorsNotifyControl under LayoutRoot, so this path
            ''' branches off before the wizard and does not pass through it.
            ''' </summary>
            Public ReadOnly Property BtnHostButton_31() As ArtOfTest.WebAii.Silverlight.UI.Button
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=HeaderGrid]/stackpanel[0]/imagetextbutton[automationid=SaveButton]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property

            ''' <summary>
            ''' Selects wizardstep[0], the first step header, using the same path as the other
            ''' wizard-step properties.
            ''' </summary>
            Public ReadOnly Property Item0Wizardstep_0() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/tabpanel[name=TabPanelTop]/wizardstep[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Uses the same path as BtnHostButton_31 except for the automation id
            ''' SaveAndCloseButton. Both depend on the header's buttons sitting in stackpanel[0].
            ''' </summary>
            Public ReadOnly Property BtnHostButton_32() As ArtOfTest.WebAii.Silverlight.UI.Button
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Button)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/grid[name=HeaderGrid]/stackpanel[0]/imagetextbutton[automationid=SaveAndCloseButton]/border[0]/button[automationid=btnHost]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the cboSemester combo box by automation id plus the cieecombobox tag. It is
            ''' typed as FrameworkElement because no dedicated wrapper is used for that control.
            ''' </summary>
            Public ReadOnly Property CboSemesterCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboSemester", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Starts at canvas[0]/border[name=PopupBorder], the drop-down popup rather than the
            ''' function set window, and picks comboboxitem[3], the fourth entry. It resolves only
            ''' while such a popup is open. Nothing in the path ties it to a particular combo box.
            ''' </summary>
            Public ReadOnly Property SpringTextblock() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"XamlPath=/canvas[0]/border[name=PopupBorder]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/stackpanel[0]/comboboxitem[3]/grid[0]/contentcontrol[0]/contentpresenter[0]/contentpresenter[name=contentPresenter]/stackpanel[0]/textblock[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Goes to the text view inside the first date picker, found under nullvalidator[0] in
            ''' stackpanel[1]. The path passes through the picker's datepickertextbox with
            ''' automation id TextBox and its WatermarkContent grid. Item0Datepicker returns the
            ''' ancestor picker.
            ''' </summary>
            Public ReadOnly Property Item1Textboxview_0() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stackpanel[1]/nullvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/datepicker[0]/grid[name=Root]/datepickertextbox[automationid=TextBox]/grid[name=Root]/grid[name=WatermarkContent]/border[name=ContentElement]/textboxview[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Returns the date picker under nullvalidator[0] as a typed DatePicker wrapper. It is
            ''' the ancestor of the element found by Item1Textboxview_0.
            ''' </summary>
            Public ReadOnly Property Item0Datepicker() As ArtOfTest.WebAii.Silverlight.UI.DatePicker
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.DatePicker)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stackpanel[1]/nullvalidator[0]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/datepicker[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Uses the same route as Item1Textboxview_0 but goes through nullvalidator[1], so it
            ''' reaches the text view of the second date picker in stackpanel[1].
            ''' </summary>
            Public ReadOnly Property Item2Textboxview_0() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stackpanel[1]/nullvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/datepicker[0]/grid[name=Root]/datepickertextbox[automationid=TextBox]/grid[name=Root]/grid[name=WatermarkContent]/border[name=ContentElement]/textboxview[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Returns the second date picker, under nullvalidator[1], as a DatePicker. It is the
            ''' ancestor of the element found by Item2Textboxview_0.
            ''' </summary>
            Public ReadOnly Property Item1Datepicker() As ArtOfTest.WebAii.Silverlight.UI.DatePicker
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.DatePicker)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/stackpanel[1]/nullvalidator[1]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/datepicker[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Matches by Name and tag alone, with no path. The result is whichever
            ''' MouseOverRectangle the search finds first under the container.
            ''' MouseOverRectangleRectangle_0 narrows the same name to the ThumbVisual grid.
            ''' </summary>
            Public ReadOnly Property MouseOverRectangleRectangle() As ArtOfTest.WebAii.Silverlight.UI.Rectangle
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"Name=MouseOverRectangle", "XamlTag=rectangle"})
                End Get
            End Property

            ''' <summary>
            ''' Reaches border[0] under the wizard's TemplateTop, the parent of the ContentTop
            ''' presenter that hosts the step fields. It corresponds to Item74Border, which reaches
            ''' the same kind of node inside the tabProgram tab control.
            ''' </summary>
            Public ReadOnly Property Item83Border() As ArtOfTest.WebAii.Silverlight.UI.Border
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Border)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the IndeterminateIcon rectangle in the chkIsActive checkbox template. This
            ''' path runs from ContentTop straight to stackpanel[0]/informationcontrol[0], without
            ''' the scrollviewer that the nbYear and date picker paths pass through.
            ''' </summary>
            Public ReadOnly Property IndeterminateIconRectangle() As ArtOfTest.WebAii.Silverlight.UI.Rectangle
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/stackpanel[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[automationid=chkIsActive]/grid[0]/grid[0]/grid[name=grid]/rectangle[name=IndeterminateIcon]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the PressedRectangle in the same chkIsActive template. It sits beside
            ''' IndeterminateIcon under grid[name=grid], and the two paths are identical up to that
            ''' grid.
            ''' </summary>
            Public ReadOnly Property PressedRectangleRectangle() As ArtOfTest.WebAii.Silverlight.UI.Rectangle
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/stackpanel[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/checkbox[automationid=chkIsActive]/grid[0]/grid[0]/grid[name=grid]/rectangle[name=PressedRectangle]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the chkIsBillingReady checkbox by automation id and tag and returns it as a
            ''' typed CheckBox wrapper.
            ''' </summary>
            Public ReadOnly Property ChkIsBillingReadyCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"AutomationId=chkIsBillingReady", "XamlTag=checkbox"})
                End Get
            End Property

            ''' <summary>
            ''' Targets the Decrease repeat button of the nbYear numeric box, inside the
            ''' DecreaseBorder border. It is returned as a RepeatButton wrapper.
            ''' </summary>
            Public ReadOnly Property DecreaseRepeatbutton() As ArtOfTest.WebAii.Silverlight.UI.RepeatButton
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.RepeatButton)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programdetailsedit[0]/border[0]/labelwrappanel[name=LabelWrapPanel]/grid[name=LayoutRoot]/validatorsnotifycontrol[name=ValidatorsNotifyControl]/contentpresenter[0]/contentpresenter[0]/grid[0]/wizardcontrol[0]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/stackpanel[0]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/c1numericbox[name=nbYear]/grid[name=Root]/grid[0]/grid[0]/border[name=DecreaseBorder]/repeatbutton[automationid=Decrease]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the cboProgramDirector combo box by automation id plus the cieecombobox tag,
            ''' returned untyped like the other cieecombobox lookups.
            ''' </summary>
            Public ReadOnly Property CboProgramDirectorCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboProgramDirector", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Uses a chained expression in which "|" separates two stages. The first stage finds a
            ''' grid named ThumbVisual, and the following XamlPath is evaluated relative to that
            ''' grid to reach its child rectangle MouseOverRectangle.
            ''' </summary>
            Public ReadOnly Property MouseOverRectangleRectangle_0() As ArtOfTest.WebAii.Silverlight.UI.Rectangle
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"XamlTag=grid", "name=ThumbVisual", "|", "XamlPath=/rectangle[name=MouseOverRectangle]"})
                End Get
            End Property

            ''' <summary>
            ''' Matches PressedRectangle by Name and tag only. Unlike PressedRectangleRectangle, it
            ''' is not restricted to the chkIsActive template, so the first rectangle with that name
            ''' wins.
            ''' </summary>
            Public ReadOnly Property PressedRectangleRectangle_0() As ArtOfTest.WebAii.Silverlight.UI.Rectangle
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.Rectangle)(New String() {"Name=PressedRectangle", "XamlTag=rectangle"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the cboEnrollmentOfficer combo box by automation id and the cieecombobox tag.
            ''' </summary>
            Public ReadOnly Property CboEnrollmentOfficerCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboEnrollmentOfficer", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the cboPersonalStatement combo box by automation id and the cieecombobox tag.
            ''' </summary>
            Public ReadOnly Property CboPersonalStatementCieecombobox() As ArtOfTest.WebAii.Silverlight.FrameworkElement
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.FrameworkElement)(New String() {"AutomationId=cboPersonalStatement", "XamlTag=cieecombobox"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the chkIsActive checkbox by automation id. IndeterminateIconRectangle and
            ''' PressedRectangleRectangle reach parts of this same control's template through full
            ''' paths.
            ''' </summary>
            Public ReadOnly Property ChkIsActiveCheckbox() As ArtOfTest.WebAii.Silverlight.UI.CheckBox
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.CheckBox)(New String() {"AutomationId=chkIsActive", "XamlTag=checkbox"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the tabFUInstances tab item by automation id. The tree-view properties below
            ''' run through the scvFUInstances content shown under the tabProgram ContentTop.
            ''' </summary>
            Public ReadOnly Property TabFUInstancesTabitem() As ArtOfTest.WebAii.Silverlight.UI.TabItem
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TabItem)(New String() {"AutomationId=tabFUInstances", "XamlTag=tabitem"})
                End Get
            End Property

            ''' <summary>
            ''' Reaches textblock[0] in the header stack panel of radtreeviewitem[0], the first item
            ''' of the tvAvailableItems tree view. It shares its whole path with
            ''' Item0Radtreeviewitem_0 down to that item.
            ''' </summary>
            Public ReadOnly Property ProgramTypeTextblock_1() As ArtOfTest.WebAii.Silverlight.UI.TextBlock
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBlock)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/contentcontrol[name=scvFUInstances]/contentpresenter[0]/programstofunctionalunitassignment[0]/programfunctionalunitassign[0]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]/grid[name=RootElement]/grid[name=HeaderRow]/grid[1]/contentpresenter[name=Header]/stackpanel[0]/textblock[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Returns radtreeviewitem[0], the first item in treeviewpanel[0] of tvAvailableItems.
            ''' It uses the Telerik RadTreeViewItem wrapper rather than a generic element.
            ''' </summary>
            Public ReadOnly Property Item0Radtreeviewitem_0() As Global.Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    Return Me.Get(Of Global.Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/contentcontrol[name=scvFUInstances]/contentpresenter[0]/programstofunctionalunitassignment[0]/programfunctionalunitassign[0]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Uses the same path as Item0Radtreeviewitem_0 but with radtreeviewitem[2], the third
            ''' item in the panel. Adding or removing earlier items changes which item it returns.
            ''' </summary>
            Public ReadOnly Property Item4Radtreeviewitem_0() As Global.Telerik.WebAii.Controls.Xaml.RadTreeViewItem
                Get
                    Return Me.Get(Of Global.Telerik.WebAii.Controls.Xaml.RadTreeViewItem)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/contentcontrol[name=scvFUInstances]/contentpresenter[0]/programstofunctionalunitassignment[0]/programfunctionalunitassign[0]/grid[name=Root]/informationcontrol[0]/grid[name=RootElement]/grid[name=innerElement]/contentpresenter[0]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/radtreeview[automationid=tvAvailableItems]/grid[name=RootElement]/border[0]/grid[0]/scrollviewer[automationid=ScrollViewer]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/itemspresenter[0]/treeviewpanel[0]/radtreeviewitem[2]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the txtName text box by automation id and tag.
            ''' </summary>
            Public ReadOnly Property TxtNameTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtName", "XamlTag=textbox"})
                End Get
            End Property

            ''' <summary>
            ''' Reaches the text box inside stringvalidator[2], the third string validator in
            ''' grid[0] under the tabProgram ContentTop. Because it is chosen by position, adding a
            ''' validator earlier in that grid changes the result.
            ''' </summary>
            Public ReadOnly Property Item2Textbox_1() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"XamlPath=/canvas[0]/functionsetcontrolwindow[0]/grid[name=VisualRoot]/grid[3]/border[name=innerShape]/border[0]/contentpresenter[name=ContentElement]/programedit[0]/validatorsnotifycontrol[name=valNotifyProgram]/contentpresenter[0]/validatorsdispatch[name=valDispatch]/grid[0]/tabcontrol[automationid=tabProgram]/grid[0]/grid[name=TemplateTop]/border[0]/contentpresenter[name=ContentTop]/scrollviewer[0]/border[0]/grid[0]/scrollcontentpresenter[name=ScrollContentPresenter]/grid[0]/stringvalidator[2]/grid[name=RootElement]/grid[0]/border[name=contentBorder]/contentpresenter[0]/textbox[0]"})
                End Get
            End Property

            ''' <summary>
            ''' Finds the txtAbbreviation text box by automation id and tag.
            ''' </summary>
            Public ReadOnly Property TxtAbbreviationTextbox() As ArtOfTest.WebAii.Silverlight.UI.TextBox
                Get
                    Return Me.Get(Of ArtOfTest.WebAii.Silverlight.UI.TextBox)(New String() {"AutomationId=txtAbbreviation", "XamlTag=textbox"})
                End Get
            End Property

        End Class
    End Class
End Class
