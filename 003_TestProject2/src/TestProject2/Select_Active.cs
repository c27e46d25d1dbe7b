/*
 * Four steps for a multi-select picklist. The first clicks its button on the account form's
 * contentIFrame0, and the others then click the x0 cell, the BtnRight button and the ButBegin
 * button in the inline dialog frame. Each step clicks one element through the lazily created Pages
 * object, so the dialog has to be open before the last three run.
 */
using System;
using System.CodeDom.Compiler;
using ArtOfTest.Common.UnitTesting;
using ArtOfTest.WebAii.Controls;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.Design;
using ArtOfTest.WebAii.Design.Execution;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Silverlight;
using ArtOfTest.WebAii.Silverlight.UI;

namespace TestProject2
{
    [CodedWebTest(PreWebTestDialog = "", PostWebTestDialog = "", Timeout = "100000", CodeBehindPath = "", Code = "", ViewState = "", Version = "2.7.751.5", Extraction = "", BaseUrl = "", Status = "On")]
    public class Select_Active : BaseWebAiiTest
    {
        private Pages _pages;
        /// <summary>
        /// Created on first access from Manager.Current and reused by all four steps.
        /// </summary>
        public TestProject2.Pages Pages
        {
            get
            {
                if (_pages == null)
                {
                    _pages = new TestProject2.Pages(Manager.Current);
                }
                return _pages;
            }
        }

        [CodedStep(@"Click 'MultipicklistButtonButtonTag'")]
        public void WebTest_CodedStep()
        {
            this.Pages.AccountTestAccount.FrameContentIFrame0.MultipicklistButtonButtonTag.Click();

        }

        [CodedStep(@"Click 'x0TableCell'")]
        public void WebTest_CodedStep1()
        {
            this.Pages.AccountTestAccount.FrameInlineDialogIframe0.x0TableCell.Click();

        }

        [CodedStep(@"Click 'BtnRightButtonTag'")]
        public void WebTest_CodedStep2()
        {
            this.Pages.AccountTestAccount.FrameInlineDialogIframe0.BtnRightButtonTag.Click();

        }

        [CodedStep(@"Click 'ButBeginButtonTag'")]
        public void WebTest_CodedStep3()
        {
            // Click is called with uncheckedIfCheckbox set to true, as in the assign confirm step
            // of Accounts.
            this.Pages.AccountTestAccount.FrameInlineDialogIframe0.ButBeginButtonTag.Click(uncheckedIfCheckbox: true);

        }


    }
}
