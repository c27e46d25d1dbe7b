namespace TestProject2
{
    #region Using Directives

    using System;

    using ArtOfTest.Common;
    using ArtOfTest.WebAii.Controls;
    using ArtOfTest.WebAii.Controls.HtmlControls;
    using ArtOfTest.WebAii.Core;
    using ArtOfTest.WebAii.Design;
    using ArtOfTest.WebAii.Design.Execution;
    using ArtOfTest.WebAii.Exceptions;
    using ArtOfTest.WebAii.ObjectModel;
    using ArtOfTest.WebAii.TestTemplates;
    using ArtOfTest.WebAii.Win32;
    using ArtOfTest.WebAii.Win32.Dialogs;
    #endregion

    #region Pages

    #region Pages Class

    /// <summary>
    /// Pages repository.
    /// </summary>
    public class Pages
    {
        // Define a manager instance
        private Manager _manager;

        // Constructor
        public Pages(Manager manager)
        {
            _manager = manager;
        }
        
        // Define all pages exposed by the application
        public AccountsMyActiveAccountsPage AccountsMyActiveAccounts 
        { 
            get 
            {
                return new AccountsMyActiveAccountsPage(@"https://crm-dev.company.example:5556/ORGDEV/main.aspx#38915990", _manager.ActiveBrowser.Find);
            }
        }

        public AccountTestAccountPage AccountTestAccount 
        { 
            get 
            {
                return new AccountTestAccountPage(@"https://crm-dev.company.example:5556/ORGDEV/main.aspx#905370118", _manager.ActiveBrowser.Find);
            }
        }

        public WorkplaceMenuPage WorkplaceMenu 
        { 
            get 
            {
                return new WorkplaceMenuPage(@"https://crm-qa2.company.example:5556/ORGQA01/main.aspx#240450671", _manager.ActiveBrowser.Find);
            }
        }

        #region AccountsMyActiveAccountsPage Class

        /// <summary>
        /// AccountsMyActiveAccounts page.
        /// </summary>
        public class AccountsMyActiveAccountsPage : HtmlPage
        {
            private Browser _ownerBrowser;

            #region Constructor
 
            public AccountsMyActiveAccountsPage(String url, Find find) :
                    base(url, find)
            {
                _ownerBrowser = find.AssociatedBrowser;
            }
            #endregion // Constructor

            #region Control Definitions

            #region FrameContentIFrame0 Frame

            // FrameContentIFrame0 frame
            public FrameContentIFrame0Frame FrameContentIFrame0 { 
                get 
                {
                    FrameInfo c = new FrameInfo("contentIFrame0", "contentIFrame0", "", "", 0, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameContentIFrame0Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameContentIFrame0

            #endregion // Control Definitions

            #region FrameContentIFrame0Frame Class

            /// <summary>
            /// FrameContentIFrame0 frame.
            /// </summary>
            public class FrameContentIFrame0Frame : HtmlElementContainer
            {
                public FrameContentIFrame0Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameContentIFrame0 frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameContentIFrame0/Table
                    /// </summary>
                    public HtmlFindExpression Table = new HtmlFindExpression(new string[]{"TagIndex=table:15", "id=gridBodyTable"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region Table HtmlTable

                // FrameContentIFrame0/Table TagIndex=table:15 id=gridBodyTable
                public HtmlTable Table { 
                    get 
                    {
                        return Get<HtmlTable>( new string[]{
                                                                  "TagIndex=table:15",
                                                                  "id=gridBodyTable"});
                    } 
                }
                #endregion // Table

                #endregion // Control Definitions
            }
            #endregion // FrameContentIFrame0 Frame

        }
        #endregion // AccountsMyActiveAccountsPage Class

        #region AccountTestAccountPage Class

        /// <summary>
        /// AccountTestAccount page.
        /// </summary>
        public class AccountTestAccountPage : HtmlPage
        {
            private Browser _ownerBrowser;

            #region Constructor
 
            public AccountTestAccountPage(String url, Find find) :
                    base(url, find)
            {
                _ownerBrowser = find.AssociatedBrowser;
            }
            #endregion // Constructor

            #region FrameContentIFrame1Frame Class

            /// <summary>
            /// FrameContentIFrame1 frame.
            /// </summary>
            public class FrameContentIFrame1Frame : HtmlElementContainer
            {
                public FrameContentIFrame1Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameContentIFrame1 frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameContentIFrame1/New_accountsubtypemasterlist_i_Select
                    /// </summary>
                    public HtmlFindExpression NewAccountsubtypemasterlistISelect = new HtmlFindExpression(new string[]{"id=new_accountsubtypemasterlist_i", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Crm_formFooter_status
                    /// </summary>
                    public HtmlFindExpression CrmFormFooterStatus = new HtmlFindExpression(new string[]{"tagname=div", "id=footer_statuscontrol"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Save_footer_statuscontrol_Image
                    /// </summary>
                    public HtmlFindExpression SavefooterStatuscontrolImage = new HtmlFindExpression(new string[]{"id=savefooter_statuscontrol", "tagname=img"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Div
                    /// </summary>
                    public HtmlFindExpression Div = new HtmlFindExpression(new string[]{"id=ownerid", "|", "tagIndex=div:0"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/New_accounttype_i_Select
                    /// </summary>
                    public HtmlFindExpression NewAccounttypeISelect = new HtmlFindExpression(new string[]{"id=new_accounttype_i", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Subject_i_Text
                    /// </summary>
                    public HtmlFindExpression SubjectIText = new HtmlFindExpression(new string[]{"id=subject_i", "tagname=input"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Div0
                    /// </summary>
                    public HtmlFindExpression Div0 = new HtmlFindExpression(new string[]{"id=regardingobjectid", "|", "tagIndex=div:0"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Regardingobjectid_ledit_Text
                    /// </summary>
                    public HtmlFindExpression RegardingobjectidLeditText = new HtmlFindExpression(new string[]{"id=regardingobjectid_ledit", "tagname=input"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Div1
                    /// </summary>
                    public HtmlFindExpression Div1 = new HtmlFindExpression(new string[]{"id=requiredattendees", "|", "tagIndex=div:0"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region New_accountsubtypemasterlist_i_Select HtmlSelect

                // FrameContentIFrame1/New_accountsubtypemasterlist_i_Select id=new_accountsubtypemasterlist_i tagname=select
                public HtmlSelect NewAccountsubtypemasterlistISelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=new_accountsubtypemasterlist_i",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // New_accountsubtypemasterlist_i_Select


                #region Crm_formFooter_status HtmlDiv

                // FrameContentIFrame1/Crm_formFooter_status tagname=div id=footer_statuscontrol
                public HtmlDiv CrmFormFooterStatus { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "tagname=div",
                                                                  "id=footer_statuscontrol"});
                    } 
                }
                #endregion // Crm_formFooter_status


                #region Save_footer_statuscontrol_Image HtmlImage

                // FrameContentIFrame1/Save_footer_statuscontrol_Image id=savefooter_statuscontrol tagname=img
                public HtmlImage SavefooterStatuscontrolImage { 
                    get 
                    {
                        return Get<HtmlImage>( new string[]{
                                                                  "id=savefooter_statuscontrol",
                                                                  "tagname=img"});
                    } 
                }
                #endregion // Save_footer_statuscontrol_Image

                #region Div HtmlDiv

                // FrameContentIFrame1/Div id=ownerid | tagIndex=div:0
                public HtmlDiv Div { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=ownerid",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div


                #region New_accounttype_i_Select HtmlSelect

                // FrameContentIFrame1/New_accounttype_i_Select id=new_accounttype_i tagname=select
                public HtmlSelect NewAccounttypeISelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=new_accounttype_i",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // New_accounttype_i_Select


                #region Subject_i_Text HtmlInputText

                // FrameContentIFrame1/Subject_i_Text id=subject_i tagname=input
                public HtmlInputText SubjectIText { 
                    get 
                    {
                        return Get<HtmlInputText>( new string[]{
                                                                  "id=subject_i",
                                                                  "tagname=input"});
                    } 
                }
                #endregion // Subject_i_Text

                #region Div0 HtmlDiv

                // FrameContentIFrame1/Div0 id=regardingobjectid | tagIndex=div:0
                public HtmlDiv Div0 { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=regardingobjectid",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div0


                #region Regardingobjectid_ledit_Text HtmlInputText

                // FrameContentIFrame1/Regardingobjectid_ledit_Text id=regardingobjectid_ledit tagname=input
                public HtmlInputText RegardingobjectidLeditText { 
                    get 
                    {
                        return Get<HtmlInputText>( new string[]{
                                                                  "id=regardingobjectid_ledit",
                                                                  "tagname=input"});
                    } 
                }
                #endregion // Regardingobjectid_ledit_Text

                #region Div1 HtmlDiv

                // FrameContentIFrame1/Div1 id=requiredattendees | tagIndex=div:0
                public HtmlDiv Div1 { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=requiredattendees",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div1

                #endregion // Control Definitions
            }
            #endregion // FrameContentIFrame1 Frame

            #region Expressions Class

            /// <summary>
            /// Expression definition container for AccountTestAccount page. By defining expressions in the definition
            /// container you will have the ability to use these expressions while defining controls and constructing your page.
            /// </summary>
            public new class ExpressionDefinitions
            {
                /// <summary>
                /// Expression for Save
                /// </summary>
                public HtmlFindExpression Save = new HtmlFindExpression(new string[]{"TextContent=Save", "tagname=span"});
                
                /// <summary>
                /// Expression for Assign_Span
                /// </summary>
                public HtmlFindExpression AssignSpan = new HtmlFindExpression(new string[]{"TextContent=Assign", "tagname=span"});
                
                /// <summary>
                /// Expression for Save_&_Close_Span
                /// </summary>
                public HtmlFindExpression SaveCloseSpan = new HtmlFindExpression(new string[]{"TextContent=Save & Close", "tagname=span"});
                
                /// <summary>
                /// Expression for Home_Image
                /// </summary>
                public HtmlFindExpression HomeImage = new HtmlFindExpression(new string[]{"alt=Home", "tagname=img"});
                
                /// <summary>
                /// Expression for Invisible.gif_Image
                /// </summary>
                public HtmlFindExpression InvisibleGifImage = new HtmlFindExpression(new string[]{"id=TabWorkplace", "|", "tagIndex=img:0"});
                
                /// <summary>
                /// Expression for Nav_activities
                /// </summary>
                public HtmlFindExpression NavActivitiesLink = new HtmlFindExpression(new string[]{"id=nav_activities", "tagname=a"});
                
                /// <summary>
                /// Expression for Appointment_Span
                /// </summary>
                public HtmlFindExpression AppointmentSpan = new HtmlFindExpression(new string[]{"id=activitypointer|NoRelationship|HomePageGrid|Mscrm.HomepageGrid.activitypointer.NewAppointment", "|", "tagIndex=span:1"});
                
                /// <summary>
                /// Expression for Appointment_Span0
                /// </summary>
                public HtmlFindExpression AppointmentSpan0 = new HtmlFindExpression(new string[]{"TextContent=Appointment", "tagname=span"});
                
                /// <summary>
                /// Expression for transparent_spacer.gif_Image
                /// </summary>
                public HtmlFindExpression TransparentSpacerGifImage = new HtmlFindExpression(new string[]{"id=Mscrm.AdvancedFind.Groups.View.New-Large", "|", "tagIndex=img:0"});
                
                /// <summary>
                /// Expression for transparent_spacer.gif_Image0
                /// </summary>
                public HtmlFindExpression TransparentSpacerGifImage0 = new HtmlFindExpression(new string[]{"id=Mscrm.AdvancedFind.Groups.Show.Results-Large", "|", "tagIndex=img:0"});
                
            }

            #endregion // Expressions Class

            #region Control Definitions

            public ExpressionDefinitions Expressions
            {
                get
                {
                    return new ExpressionDefinitions();
                }
            }

            #region FrameContentIFrame1 Frame

            // FrameContentIFrame1 frame
            public FrameContentIFrame1Frame FrameContentIFrame1 { 
                get 
                {
                    FrameInfo c = new FrameInfo("contentIFrame1", "contentIFrame1", "", "", 1, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameContentIFrame1Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameContentIFrame1

            #region Save HtmlSpan

            // Save TextContent=Save tagname=span
            public HtmlSpan Save { 
                get 
                {
                    return Get<HtmlSpan>( new string[]{
                                                              "TextContent=Save",
                                                              "tagname=span"});
                } 
            }
            #endregion // Save

            #region FrameInlineDialogIframe Frame

            // FrameInlineDialog_Iframe frame
            public FrameInlineDialogIframeFrame FrameInlineDialogIframe { 
                get 
                {
                    FrameInfo c = new FrameInfo("InlineDialog_Iframe", "InlineDialog_Iframe", "https://crm-dev.company.example:5556/ORGDEV/_grid/cmds/dlg_frmassign.aspx", "dType=1&iObjType=1&iTotal=1&pId={E8D8DF7C-3836-E611-9451-005056A814E8}&pType=1", 2, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameInlineDialogIframeFrame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameInlineDialogIframe

            #region Assign_Span HtmlSpan

            // Assign_Span TextContent=Assign tagname=span
            public HtmlSpan AssignSpan { 
                get 
                {
                    return Get<HtmlSpan>( new string[]{
                                                              "TextContent=Assign",
                                                              "tagname=span"});
                } 
            }
            #endregion // Assign_Span

            #region Save_&_Close_Span HtmlSpan

            // Save_&_Close_Span TextContent=Save & Close tagname=span
            public HtmlSpan SaveCloseSpan { 
                get 
                {
                    return Get<HtmlSpan>( new string[]{
                                                              "TextContent=Save & Close",
                                                              "tagname=span"});
                } 
            }
            #endregion // Save_&_Close_Span

            #region FrameContentIFrame0 Frame

            // FrameContentIFrame0 frame
            public FrameContentIFrame0Frame FrameContentIFrame0 { 
                get 
                {
                    FrameInfo c = new FrameInfo("contentIFrame0", "contentIFrame0", "", "", 0, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameContentIFrame0Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameContentIFrame0

            #region FrameInlineDialogIframe0 Frame

            // FrameInlineDialog_Iframe frame (select values dialog)
            public FrameInlineDialogIframe0Frame FrameInlineDialogIframe0 { 
                get 
                {
                    FrameInfo c = new FrameInfo("InlineDialog_Iframe", "InlineDialog_Iframe", "https://crm-dev.company.example:5556/ORGDEV/Tools/ViewEditor/Dialogs/SelectValues.aspx", "dType=1", 1, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameInlineDialogIframe0Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameInlineDialogIframe0

            #region Home_Image HtmlImage

            // Home_Image alt=Home tagname=img
            public HtmlImage HomeImage { 
                get 
                {
                    return Get<HtmlImage>( new string[]{
                                                              "alt=Home",
                                                              "tagname=img"});
                } 
            }
            #endregion // Home_Image

            #region Invisible.gif_Image HtmlImage

            // Invisible.gif_Image id=TabWorkplace | tagIndex=img:0
            public HtmlImage InvisibleGifImage { 
                get 
                {
                    return Get<HtmlImage>( new string[]{
                                                              "id=TabWorkplace",
                                                              "|",
                                                              "tagIndex=img:0"});
                } 
            }
            #endregion // Invisible.gif_Image

            #region Nav_activities HtmlAnchor

            // Nav_activities id=nav_activities tagname=a
            public HtmlAnchor NavActivitiesLink { 
                get 
                {
                    return Get<HtmlAnchor>( new string[]{
                                                              "id=nav_activities",
                                                              "tagname=a"});
                } 
            }
            #endregion // Nav_activities

            #region Appointment_Span HtmlSpan

            // Appointment_Span id=activitypointer|NoRelationship|HomePageGrid|Mscrm.HomepageGrid.activitypointer.NewAppointment | tagIndex=span:1
            public HtmlSpan AppointmentSpan { 
                get 
                {
                    return Get<HtmlSpan>( new string[]{
                                                              "id=activitypointer|NoRelationship|HomePageGrid|Mscrm.HomepageGrid.activitypointer.NewAppointment",
                                                              "|",
                                                              "tagIndex=span:1"});
                } 
            }
            #endregion // Appointment_Span

            #region Appointment_Span0 HtmlSpan

            // Appointment_Span0 TextContent=Appointment tagname=span
            public HtmlSpan AppointmentSpan0 { 
                get 
                {
                    return Get<HtmlSpan>( new string[]{
                                                              "TextContent=Appointment",
                                                              "tagname=span"});
                } 
            }
            #endregion // Appointment_Span0

            #region transparent_spacer.gif_Image HtmlImage

            // transparent_spacer.gif_Image id=Mscrm.AdvancedFind.Groups.View.New-Large | tagIndex=img:0
            public HtmlImage TransparentSpacerGifImage { 
                get 
                {
                    return Get<HtmlImage>( new string[]{
                                                              "id=Mscrm.AdvancedFind.Groups.View.New-Large",
                                                              "|",
                                                              "tagIndex=img:0"});
                } 
            }
            #endregion // transparent_spacer.gif_Image

            #region transparent_spacer.gif_Image0 HtmlImage

            // transparent_spacer.gif_Image0 id=Mscrm.AdvancedFind.Groups.Show.Results-Large | tagIndex=img:0
            public HtmlImage TransparentSpacerGifImage0 { 
                get 
                {
                    return Get<HtmlImage>( new string[]{
                                                              "id=Mscrm.AdvancedFind.Groups.Show.Results-Large",
                                                              "|",
                                                              "tagIndex=img:0"});
                } 
            }
            #endregion // transparent_spacer.gif_Image0

            #region FrameResultFrame Frame

            // FrameResultFrame frame
            public FrameResultFrameFrame FrameResultFrame { 
                get 
                {
                    FrameInfo c = new FrameInfo("resultFrame", "resultFrame", "https://crm-dev.company.example:5556/_static/blank.htm", "", 1, false, false, "resultFrame");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameResultFrameFrame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameResultFrame

            #endregion // Control Definitions

            #region FrameInlineDialogIframeFrame Class

            /// <summary>
            /// FrameInlineDialog_Iframe frame.
            /// </summary>
            public class FrameInlineDialogIframeFrame : HtmlElementContainer
            {
                public FrameInlineDialogIframeFrame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameInlineDialog_Iframe frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameInlineDialog_Iframe/Btn_begin_ButtonTag
                    /// </summary>
                    public HtmlFindExpression ButBeginButtonTag = new HtmlFindExpression(new string[]{"id=butBegin", "tagname=button"});
                    
                    /// <summary>
                    /// Expression for Crm_ownerLookup_ledit_Text
                    /// </summary>
                    public HtmlFindExpression CrmOwnerLookupLeditText = new HtmlFindExpression(new string[]{"tagname=input", "id=crmOwnerLookup_ledit"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region Btn_begin_ButtonTag HtmlButton

                // FrameInlineDialog_Iframe/Btn_begin_ButtonTag id=butBegin tagname=button
                public HtmlButton ButBeginButtonTag { 
                    get 
                    {
                        return Get<HtmlButton>( new string[]{
                                                                  "id=butBegin",
                                                                  "tagname=button"});
                    } 
                }
                #endregion // Btn_begin_ButtonTag


                #region Crm_ownerLookup_ledit_Text HtmlInputText

                // FrameInlineDialog_Iframe/Crm_ownerLookup_ledit_Text tagname=input id=crmOwnerLookup_ledit
                public HtmlInputText CrmOwnerLookupLeditText { 
                    get 
                    {
                        return Get<HtmlInputText>( new string[]{
                                                                  "tagname=input",
                                                                  "id=crmOwnerLookup_ledit"});
                    } 
                }
                #endregion // Crm_ownerLookup_ledit_Text

                #endregion // Control Definitions
            }
            #endregion // FrameInlineDialog_Iframe Frame

            #region FrameContentIFrame0Frame Class

            /// <summary>
            /// FrameContentIFrame0 frame.
            /// </summary>
            public class FrameContentIFrame0Frame : HtmlElementContainer
            {
                public FrameContentIFrame0Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameContentIFrame0 frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameContentIFrame0/Multipicklist_buttonButtonTag
                    /// </summary>
                    public HtmlFindExpression MultipicklistButtonButtonTag = new HtmlFindExpression(new string[]{"id=multipicklist_button", "tagname=button"});
                    
                    /// <summary>
                    /// Expression for AdvFindE_fieldListFLDCTL_Select
                    /// </summary>
                    public HtmlFindExpression AdvFindEFieldListFLDCTLSelect = new HtmlFindExpression(new string[]{"id=advFindE_fieldListFLDCTL", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for AdvFindEFE1EFieldListFLDCTL_Select
                    /// </summary>
                    public HtmlFindExpression AdvFindEFE1EFieldListFLDCTLSelect = new HtmlFindExpression(new string[]{"id=advFindEFE1E_fieldListFLDCTL", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for AdvFindEFE1EFGRP0FFLD0OPASCTL_Select
                    /// </summary>
                    public HtmlFindExpression AdvFindEFE1EFGRP0FFLD0OPASCTLSelect = new HtmlFindExpression(new string[]{"id=advFindEFE1EFGRP0FFLD0OPASCTL", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for _ledit_Text
                    /// </summary>
                    public HtmlFindExpression LeditText = new HtmlFindExpression(new string[]{"id=_ledit", "tagname=input"});
                    
                    /// <summary>
                    /// Expression for AdvFindEFGRP0FFLD0OPASCTL_Select
                    /// </summary>
                    public HtmlFindExpression AdvFindEFGRP0FFLD0OPASCTLSelect = new HtmlFindExpression(new string[]{"id=advFindEFGRP0FFLD0OPASCTL", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for SlctPrimaryEntity_Select
                    /// </summary>
                    public HtmlFindExpression SlctPrimaryEntitySelect = new HtmlFindExpression(new string[]{"id=slctPrimaryEntity", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for New_accounttype_i_Select
                    /// </summary>
                    public HtmlFindExpression NewAccounttypeISelect = new HtmlFindExpression(new string[]{"id=new_accounttype_i", "tagname=select"});
                    
                    /// <summary>
                    /// Expression for Professional_Span
                    /// </summary>
                    public HtmlFindExpression ProfessionalSpan = new HtmlFindExpression(new string[]{"TextContent=^Professional Se", "tagname=span"});
                    
                    /// <summary>
                    /// Expression for Div
                    /// </summary>
                    public HtmlFindExpression Div = new HtmlFindExpression(new string[]{"id=telephone2", "|", "tagIndex=div:0"});
                    
                    /// <summary>
                    /// Expression for Telephone2_i_Text
                    /// </summary>
                    public HtmlFindExpression Telephone2IText = new HtmlFindExpression(new string[]{"id=telephone2_i", "tagname=input"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region Multipicklist_buttonButtonTag HtmlButton

                // FrameContentIFrame0/Multipicklist_buttonButtonTag id=multipicklist_button tagname=button
                public HtmlButton MultipicklistButtonButtonTag { 
                    get 
                    {
                        return Get<HtmlButton>( new string[]{
                                                                  "id=multipicklist_button",
                                                                  "tagname=button"});
                    } 
                }
                #endregion // Multipicklist_buttonButtonTag


                #region AdvFindE_fieldListFLDCTL_Select HtmlSelect

                // FrameContentIFrame0/AdvFindE_fieldListFLDCTL_Select id=advFindE_fieldListFLDCTL tagname=select
                public HtmlSelect AdvFindEFieldListFLDCTLSelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=advFindE_fieldListFLDCTL",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // AdvFindE_fieldListFLDCTL_Select


                #region AdvFindEFE1EFieldListFLDCTL_Select HtmlSelect

                // FrameContentIFrame0/AdvFindEFE1EFieldListFLDCTL_Select id=advFindEFE1E_fieldListFLDCTL tagname=select
                public HtmlSelect AdvFindEFE1EFieldListFLDCTLSelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=advFindEFE1E_fieldListFLDCTL",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // AdvFindEFE1EFieldListFLDCTL_Select

                #region AdvFindEFE1EFGRP0FFLD0OPASCTL_Select HtmlSelect

                // FrameContentIFrame0/AdvFindEFE1EFGRP0FFLD0OPASCTL_Select id=advFindEFE1EFGRP0FFLD0OPASCTL tagname=select
                public HtmlSelect AdvFindEFE1EFGRP0FFLD0OPASCTLSelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=advFindEFE1EFGRP0FFLD0OPASCTL",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // AdvFindEFE1EFGRP0FFLD0OPASCTL_Select


                #region _ledit_Text HtmlInputText

                // FrameContentIFrame0/_ledit_Text id=_ledit tagname=input
                public HtmlInputText LeditText { 
                    get 
                    {
                        return Get<HtmlInputText>( new string[]{
                                                                  "id=_ledit",
                                                                  "tagname=input"});
                    } 
                }
                #endregion // _ledit_Text

                #region AdvFindEFGRP0FFLD0OPASCTL_Select HtmlSelect

                // FrameContentIFrame0/AdvFindEFGRP0FFLD0OPASCTL_Select id=advFindEFGRP0FFLD0OPASCTL tagname=select
                public HtmlSelect AdvFindEFGRP0FFLD0OPASCTLSelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=advFindEFGRP0FFLD0OPASCTL",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // AdvFindEFGRP0FFLD0OPASCTL_Select


                #region SlctPrimaryEntity_Select HtmlSelect

                // FrameContentIFrame0/SlctPrimaryEntity_Select id=slctPrimaryEntity tagname=select
                public HtmlSelect SlctPrimaryEntitySelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=slctPrimaryEntity",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // SlctPrimaryEntity_Select

                #region New_accounttype_i_Select HtmlSelect

                // FrameContentIFrame0/New_accounttype_i_Select id=new_accounttype_i tagname=select
                public HtmlSelect NewAccounttypeISelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=new_accounttype_i",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // New_accounttype_i_Select


                #region Professional_Span HtmlSpan

                // FrameContentIFrame0/Professional_Span TextContent=^Professional Se tagname=span
                public HtmlSpan ProfessionalSpan { 
                    get 
                    {
                        return Get<HtmlSpan>( new string[]{
                                                                  "TextContent=^Professional Se",
                                                                  "tagname=span"});
                    } 
                }
                #endregion // Professional_Span

                #region Div HtmlDiv

                // FrameContentIFrame0/Div id=telephone2 | tagIndex=div:0
                public HtmlDiv Div { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=telephone2",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div


                #region Telephone2_i_Text HtmlInputText

                // FrameContentIFrame0/Telephone2_i_Text id=telephone2_i tagname=input
                public HtmlInputText Telephone2IText { 
                    get 
                    {
                        return Get<HtmlInputText>( new string[]{
                                                                  "id=telephone2_i",
                                                                  "tagname=input"});
                    } 
                }
                #endregion // Telephone2_i_Text

                #endregion // Control Definitions
            }
            #endregion // FrameContentIFrame0 Frame

            #region FrameInlineDialogIframe0Frame Class

            /// <summary>
            /// FrameInlineDialog_Iframe frame.
            /// </summary>
            public class FrameInlineDialogIframe0Frame : HtmlElementContainer
            {
                public FrameInlineDialogIframe0Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameInlineDialog_Iframe frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameInlineDialog_Iframe/0TableCell
                    /// </summary>
                    public HtmlFindExpression x0TableCell = new HtmlFindExpression(new string[]{"id=0", "tagname=td"});
                    
                    /// <summary>
                    /// Expression for FrameInlineDialog_Iframe/Btn_right_ButtonTag
                    /// </summary>
                    public HtmlFindExpression BtnRightButtonTag = new HtmlFindExpression(new string[]{"id=btnRight", "tagname=button"});
                    
                    /// <summary>
                    /// Expression for FrameInlineDialog_Iframe/Btn_begin_ButtonTag
                    /// </summary>
                    public HtmlFindExpression ButBeginButtonTag = new HtmlFindExpression(new string[]{"id=butBegin", "tagname=button"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region 0TableCell HtmlTableCell

                // FrameInlineDialog_Iframe/0TableCell id=0 tagname=td
                public HtmlTableCell x0TableCell { 
                    get 
                    {
                        return Get<HtmlTableCell>( new string[]{
                                                                  "id=0",
                                                                  "tagname=td"});
                    } 
                }
                #endregion // 0TableCell


                #region Btn_right_ButtonTag HtmlButton

                // FrameInlineDialog_Iframe/Btn_right_ButtonTag id=btnRight tagname=button
                public HtmlButton BtnRightButtonTag { 
                    get 
                    {
                        return Get<HtmlButton>( new string[]{
                                                                  "id=btnRight",
                                                                  "tagname=button"});
                    } 
                }
                #endregion // Btn_right_ButtonTag

                #region Btn_begin_ButtonTag HtmlButton

                // FrameInlineDialog_Iframe/Btn_begin_ButtonTag id=butBegin tagname=button
                public HtmlButton ButBeginButtonTag { 
                    get 
                    {
                        return Get<HtmlButton>( new string[]{
                                                                  "id=butBegin",
                                                                  "tagname=button"});
                    } 
                }
                #endregion // Btn_begin_ButtonTag

                #endregion // Control Definitions
            }
            #endregion // FrameInlineDialog_Iframe Frame

            #region FrameResultFrameFrame Class

            /// <summary>
            /// FrameResultFrame frame.
            /// </summary>
            public class FrameResultFrameFrame : HtmlElementContainer
            {
                public FrameResultFrameFrame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameResultFrame frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameResultFrame/GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link
                    /// </summary>
                    public HtmlFindExpression GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link = new HtmlFindExpression(new string[]{"id=gridBodyTable_primaryField_{8214ED0E-7F7E-E511-944A-005056A82239}_8", "tagname=a"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link HtmlAnchor

                // FrameResultFrame/GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link id=gridBodyTable_primaryField_{8214ED0E-7F7E-E511-944A-005056A82239}_8 tagname=a
                public HtmlAnchor GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link { 
                    get 
                    {
                        return Get<HtmlAnchor>( new string[]{
                                                                  "id=gridBodyTable_primaryField_{8214ED0E-7F7E-E511-944A-005056A82239}_8",
                                                                  "tagname=a"});
                    } 
                }
                #endregion // GridBodyTablePrimaryField8214ED0E7F7EE511944A005056A822398Link

                #endregion // Control Definitions
            }
            #endregion // FrameResultFrame Frame

        }
        #endregion // AccountTestAccountPage Class

        #region WorkplaceMenuPage Class

        /// <summary>
        /// WorkplaceMenu page.
        /// </summary>
        public class WorkplaceMenuPage : HtmlPage
        {
            private Browser _ownerBrowser;

            #region Constructor
 
            public WorkplaceMenuPage(String url, Find find) :
                    base(url, find)
            {
                _ownerBrowser = find.AssociatedBrowser;
            }
            #endregion // Constructor

            #region Expressions Class

            /// <summary>
            /// Expression definition container for WorkplaceMenu page. By defining expressions in the definition
            /// container you will have the ability to use these expressions while defining controls and constructing your page.
            /// </summary>
            public new class ExpressionDefinitions
            {
                /// <summary>
                /// Expression for Invisible.gif_Image
                /// </summary>
                public HtmlFindExpression InvisibleGifImage = new HtmlFindExpression(new string[]{"id=TabWorkplace", "|", "tagIndex=img:0"});
                
                /// <summary>
                /// Expression for Nav_accts_Link
                /// </summary>
                public HtmlFindExpression NavAcctsLink = new HtmlFindExpression(new string[]{"id=nav_accts", "tagname=a"});
                
                /// <summary>
                /// Expression for Crm_ribbonManager
                /// </summary>
                public HtmlFindExpression CRMRibbonManager = new HtmlFindExpression(new string[]{"id=crmRibbonManager"});
                
            }

            #endregion // Expressions Class

            #region Control Definitions

            public ExpressionDefinitions Expressions
            {
                get
                {
                    return new ExpressionDefinitions();
                }
            }

            #region Invisible.gif_Image HtmlImage

            // Invisible.gif_Image id=TabWorkplace | tagIndex=img:0
            public HtmlImage InvisibleGifImage { 
                get 
                {
                    return Get<HtmlImage>( new string[]{
                                                              "id=TabWorkplace",
                                                              "|",
                                                              "tagIndex=img:0"});
                } 
            }
            #endregion // Invisible.gif_Image

            #region Nav_accts_Link HtmlAnchor

            // Nav_accts_Link id=nav_accts tagname=a
            public HtmlAnchor NavAcctsLink { 
                get 
                {
                    return Get<HtmlAnchor>( new string[]{
                                                              "id=nav_accts",
                                                              "tagname=a"});
                } 
            }
            #endregion // Nav_accts_Link

            #region FrameContentIFrame1 Frame

            // FrameContentIFrame1 frame
            public FrameContentIFrame1Frame FrameContentIFrame1 { 
                get 
                {
                    FrameInfo c = new FrameInfo("contentIFrame1", "contentIFrame1", "", "", 1, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameContentIFrame1Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameContentIFrame1

            #region FrameContentIFrame0 Frame

            // FrameContentIFrame0 frame
            public FrameContentIFrame0Frame FrameContentIFrame0 { 
                get 
                {
                    FrameInfo c = new FrameInfo("contentIFrame0", "contentIFrame0", "", "", 0, false, false, "");
                    _ownerBrowser.WaitForFrame(c);
                    return new FrameContentIFrame0Frame(_ownerBrowser.Frames[c].Find);
                } 
            }
            #endregion // FrameContentIFrame0

            #region Crm_ribbonManager HtmlDiv

            // Crm_ribbonManager id=crmRibbonManager
            public HtmlDiv CRMRibbonManager { 
                get 
                {
                    return Get<HtmlDiv>( new string[]{
                                                              "id=crmRibbonManager"});
                } 
            }
            #endregion // Crm_ribbonManager

            #endregion // Control Definitions

            #region FrameContentIFrame1Frame Class

            /// <summary>
            /// FrameContentIFrame1 frame.
            /// </summary>
            public class FrameContentIFrame1Frame : HtmlElementContainer
            {
                public FrameContentIFrame1Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameContentIFrame1 frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Div
                    /// </summary>
                    public HtmlFindExpression Div = new HtmlFindExpression(new string[]{"id=ownerid", "|", "tagIndex=div:0"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/Div0
                    /// </summary>
                    public HtmlFindExpression Div0 = new HtmlFindExpression(new string[]{"id=new_accounttype", "|", "tagIndex=div:0"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame1/New_accountsubtypemasterlist_i_Select
                    /// </summary>
                    public HtmlFindExpression NewAccountsubtypemasterlistISelect = new HtmlFindExpression(new string[]{"id=new_accountsubtypemasterlist_i", "tagname=select"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region Div HtmlDiv

                // FrameContentIFrame1/Div id=ownerid | tagIndex=div:0
                public HtmlDiv Div { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=ownerid",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div

                #region Div0 HtmlDiv

                // FrameContentIFrame1/Div0 id=new_accounttype | tagIndex=div:0
                public HtmlDiv Div0 { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "id=new_accounttype",
                                                                  "|",
                                                                  "tagIndex=div:0"});
                    } 
                }
                #endregion // Div0


                #region New_accountsubtypemasterlist_i_Select HtmlSelect

                // FrameContentIFrame1/New_accountsubtypemasterlist_i_Select id=new_accountsubtypemasterlist_i tagname=select
                public HtmlSelect NewAccountsubtypemasterlistISelect { 
                    get 
                    {
                        return Get<HtmlSelect>( new string[]{
                                                                  "id=new_accountsubtypemasterlist_i",
                                                                  "tagname=select"});
                    } 
                }
                #endregion // New_accountsubtypemasterlist_i_Select

                #endregion // Control Definitions
            }
            #endregion // FrameContentIFrame1 Frame

            #region FrameContentIFrame0Frame Class

            /// <summary>
            /// FrameContentIFrame0 frame.
            /// </summary>
            public class FrameContentIFrame0Frame : HtmlElementContainer
            {
                public FrameContentIFrame0Frame(Find find) : base (find) {}

                #region Expressions Class

                /// <summary>
                /// Expression definition container for FrameContentIFrame0 frame. By defining expressions in the definition
                /// container you will have the ability to use these expressions while defining controls and constructing your page.
                /// </summary>
                public class ExpressionDefinitions
                {
                    /// <summary>
                    /// Expression for FrameContentIFrame0/Open_Span
                    /// </summary>
                    public HtmlFindExpression OpenSpan = new HtmlFindExpression(new string[]{"id=item8", "|", "tagIndex=span:4"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame0/Open_Span0
                    /// </summary>
                    public HtmlFindExpression OpenSpan0 = new HtmlFindExpression(new string[]{"TextContent=Open", "tagname=span"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame0/Div
                    /// </summary>
                    public HtmlFindExpression Div = new HtmlFindExpression(new string[]{"TagIndex=div:116"});
                    
                    /// <summary>
                    /// Expression for FrameContentIFrame0/GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link
                    /// </summary>
                    public HtmlFindExpression GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link = new HtmlFindExpression(new string[]{"id=gridBodyTable_primaryField_{DB8822A1-2E39-E611-9437-005056A86EAF}_0", "tagname=a"});
                    
                }

                #endregion // Expressions Class

                #region Control Definitions

                public ExpressionDefinitions Expressions
                {
                    get
                    {
                        return new ExpressionDefinitions();
                    }
                }

                #region Open_Span HtmlSpan

                // FrameContentIFrame0/Open_Span id=item8 | tagIndex=span:4
                public HtmlSpan OpenSpan { 
                    get 
                    {
                        return Get<HtmlSpan>( new string[]{
                                                                  "id=item8",
                                                                  "|",
                                                                  "tagIndex=span:4"});
                    } 
                }
                #endregion // Open_Span

                #region Open_Span0 HtmlSpan

                // FrameContentIFrame0/Open_Span0 TextContent=Open tagname=span
                public HtmlSpan OpenSpan0 { 
                    get 
                    {
                        return Get<HtmlSpan>( new string[]{
                                                                  "TextContent=Open",
                                                                  "tagname=span"});
                    } 
                }
                #endregion // Open_Span0

                #region Div HtmlDiv

                // FrameContentIFrame0/Div TagIndex=div:116
                public HtmlDiv Div { 
                    get 
                    {
                        return Get<HtmlDiv>( new string[]{
                                                                  "TagIndex=div:116"});
                    } 
                }
                #endregion // Div


                #region GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link HtmlAnchor

                // FrameContentIFrame0/GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link id=gridBodyTable_primaryField_{DB8822A1-2E39-E611-9437-005056A86EAF}_0 tagname=a
                public HtmlAnchor GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link { 
                    get 
                    {
                        return Get<HtmlAnchor>( new string[]{
                                                                  "id=gridBodyTable_primaryField_{DB8822A1-2E39-E611-9437-005056A86EAF}_0",
                                                                  "tagname=a"});
                    } 
                }
                #endregion // GridBodyTablePrimaryFieldDB8822A12E39E6119437005056A86EAF0Link

                #endregion // Control Definitions
            }
            #endregion // FrameContentIFrame0 Frame

        }
        #endregion // WorkplaceMenuPage Class

    }

    #endregion // Pages Class

    #endregion // Pages

}
