/*
 * Steps for a browser test of account records in a CRM web client: opening a row from the account
 * grid, choosing Type and SubType pick-list values by name or at random, assigning an owner,
 * saving, and checking the save footer. Each CodedStep method is a thin wrapper that either calls
 * a shared helper or clicks elements through the lazily built Pages object. The two selection
 * helpers take the frame to search as a parameter, which lets Advanced_Find reuse them. They
 * locate the select element, pick an index, select it, fire a jQuery event so the form reacts, and
 * then read the form again. The save steps click Save and poll the form footer until it empties
 * before they assert.
 */
using System;
using System.CodeDom.Compiler;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using ArtOfTest.Common.UnitTesting;
using ArtOfTest.WebAii.Controls;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.Design;
using ArtOfTest.WebAii.Design.Execution;
using ArtOfTest.WebAii.jQuery;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Silverlight;
using ArtOfTest.WebAii.Silverlight.UI;

namespace TestProject2
{
    /// <summary>
    /// Holds only the Manager it is constructed with and has no other members.
    /// </summary>
    public class Applications
    {
        private Manager _manager;

        public Applications(Manager manager)
        {
            this._manager = manager;
        }
    }

    /// <summary>
    /// Test class whose public CodedStep methods are the individual steps; each CodedStep text is
    /// that step's description.
    /// </summary>
    [CodedWebTest(PreWebTestDialog = "", PostWebTestDialog = "", Timeout = "100000", CodeBehindPath = "", Code = "", ViewState = "", Version = "2.7.751.5", Extraction = "", BaseUrl = "", Status = "On")]
    public class Accounts : BaseWebAiiTest
    {
        private Pages _pages;
        /// <summary>
        /// Created on first access from Manager.Current and then reused, so all steps of one test
        /// instance share the same Pages object.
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

        #region CodedStepMethods

        /// <summary>
        /// Each read waits for all frames to be ready and then for the frame described as
        /// contentIFrame1 before returning it, so a caller gets the frame as it is at the moment of
        /// the call.
        /// </summary>
        private Browser contentIFrame1
        {
            get
            {
                ActiveBrowser.Frames.WaitAllUntilReady();

                FrameInfo frame = new FrameInfo("contentIFrame1", "contentIFrame1", "", "", 1, false, false, "contentIFrame1");

                ActiveBrowser.WaitForFrame(frame);

                return ActiveBrowser.Frames[frame];
            }
        }

        /// <summary>
        /// Thin wrapper over the test log.
        /// </summary>
        private void Logger(string msg)
        {
            Log.WriteLine(msg);
        }


        /// <summary>
        /// Passing true opens a random row through the int overload with -1; passing false does
        /// nothing.
        /// </summary>
        public void OpenAccountItem(bool random)
        {
            if (random)
                OpenAccountItem(-1);
        }

        /// <summary>
        /// Any rowNum below 1 picks a random data row; a value of 1 or more is used directly as the
        /// row index.
        /// </summary>
        public void OpenAccountItem(int rowNum)
        {
            Random rnd = new Random();
            int row = rowNum;

            // Fixed two-second pause before reading the grid, which is taken from the first frame
            // of the active browser.
            System.Threading.Thread.Sleep(2000);
            Browser gridFrame = this.ActiveBrowser.Frames[0];


            HtmlTable gridTable = gridFrame.Find.ById<HtmlTable>("gridBodyTable");
            Assert.IsNotNull(gridTable);

            IList<HtmlTableRow> rows = gridTable.Find.AllByTagName<HtmlTableRow>("tr");
            // rnd.Next(1, Count) never returns the header at index 0: with 6 rows the pick is 1 to
            // 5. With only the header row, Next(1, 1) returns 1, and the check below then logs
            // that nothing can be opened.
            if (rowNum < 1)
                row = rnd.Next(1, rows.Count);

            this.Log.WriteLine("Open record: " + row + " of " + rows.Count);
            // row 0 is header
            if (rows.Count > 1)
            {
                // The row's second cell is clicked first and then the link in its third cell; the
                // link is asserted to exist before either click.
                HtmlControl accountCell = rows[row].Cells[1];
                HtmlControl accountLink = rows[row].Cells[2].Find.ByExpression<HtmlControl>("tagname=a");

                Assert.IsNotNull(accountLink);
                accountCell.Click();
                accountLink.Click();
            }
            else
            {
                Log.WriteLine("No records to Open");
            }
        }


        /// <summary>
        /// Matches against 'random' without regard to case; any other name must equal an option's
        /// text exactly, including case.
        /// </summary>
        public void SelectAccountTypeByName(string typeName, Browser xframe)
        {
            xframe.WaitUntilReady();
            HtmlDiv accountTypeDiv = xframe.Find.ById<HtmlDiv>("new_accounttype");
            //wait for exists ...
            accountTypeDiv.Wait.ForExists();
            Assert.IsNotNull(accountTypeDiv);

            HtmlDiv accountTypeRefLine = accountTypeDiv.Find.ByExpression<HtmlDiv>("class=ms-crm-Inline-Value");
            HtmlSelect accountType = accountTypeDiv.Find.ById<HtmlSelect>("new_accounttype_i");

            Assert.IsNotNull(accountType);
            // selectType stays empty when no option matches, so the assertion after the loop fails
            // and reports the requested name.
            string selectType = "";
            int typeFoundAt = 0;
            int i = 0;

            if (!typeName.ToLower().Equals("random"))
            {
                // option from ownerType pick list
                foreach (HtmlOption option in accountType.Options)
                {
                    if (option.Text.Equals(typeName))
                    {
                        selectType = option.Text;
                        typeFoundAt = i;
                        break;
                    }
                    i++;

                }
                Assert.AreEqual(typeName, selectType);
            }
            else
            {
                Random rnd = new Random();
                // Index 0 is never chosen: with 4 options the index is 1, 2 or 3.
                typeFoundAt = rnd.Next(1, accountType.Options.Count());
            }
            System.Threading.Thread.Sleep(2000);
            // retry to find the select html control
            HtmlSelect accountType_i = xframe.Find.ById<HtmlSelect>("new_accounttype_i");
            Assert.IsNotNull(accountType_i);
            // The log shows the chosen index against the option count of the freshly found select.
            this.Log.WriteLine("Select option: " + typeFoundAt + " of " + accountType_i.Options.Count());
            accountType_i.SelectByIndex(typeFoundAt, true, true);

            // manually invoke the on_change jquery event
            jQueryControl jSelect = accountType_i.AsjQueryControl();
            // Change is fired after the selection, and the displayed value is read only after
            // this.
            jSelect.InvokejQueryEvent(jQueryControl.jQueryControlEvents.Change);

            // reevaluate the page
            accountTypeDiv = xframe.Find.ById<HtmlDiv>("new_accounttype");
            // The displayed value is taken from the re-found container, because that is what the
            // assertion below compares.
            accountTypeRefLine = accountTypeDiv.Find.ByExpression<HtmlDiv>("class=ms-crm-Inline-Value");

            if (!typeName.ToLower().Equals("random"))
            {
                // Runs only for a named type: the form's displayed text must equal the requested
                // name. A random pick is not verified.
                Assert.AreEqual(typeName, accountTypeRefLine.InnerText);

            }
        }


        /// <summary>
        /// Follows the same flow as SelectAccountTypeByName for the sub-type field. It differs in
        /// that it returns without selecting when the list has fewer than 2 options, does not
        /// assert that the select was found, pauses one second, fires Click instead of Change, and
        /// does not check the displayed value afterwards.
        /// </summary>
        public void SelectAccountSubTypeByName(string subtypeName, Browser xframe)
        {
            xframe.WaitUntilReady();
            HtmlDiv accountSubTypeDiv = xframe.Find.ByExpression<HtmlDiv>("id=new_accountsubtypemasterlist");
            //wait for exists ...
            accountSubTypeDiv.Wait.ForExists();

            HtmlControl accountSubTypeRefLine = accountSubTypeDiv.Find.ByExpression<HtmlControl>("class=ms-crm-Inline-Value");
            HtmlSelect accountSubType = accountSubTypeDiv.Find.ById<HtmlSelect>("new_accountsubtypemasterlist_i");

            // With 0 or 1 options there is no entry beyond index 0 to pick, so the step ends
            // without selecting anything.
            if (accountSubType.Options.Count() < 2)
                return;

            string selectSubType = "";
            int subTypeFoundAt = 0;
            int i = 0;

            if (!subtypeName.ToLower().Equals("random"))
            {
                // option from ownerType pick list
                foreach (HtmlOption option in accountSubType.Options)
                {
                    if (option.Text.Equals(subtypeName))
                    {
                        selectSubType = option.Text;
                        subTypeFoundAt = i;
                        break;
                    }
                    i++;

                }
                // Fails and reports the requested name when no option text matches exactly.
                Assert.AreEqual(subtypeName, selectSubType);
            }
            else
            {
                Random rnd = new Random();
                // As with types, index 0 is skipped: with 3 options the pick is 1 or 2.
                subTypeFoundAt = rnd.Next(1, accountSubType.Options.Count());
            }


            System.Threading.Thread.Sleep(1000);


            // retry to find the select html control
            HtmlSelect accountSubType_i = xframe.Find.ById<HtmlSelect>("new_accountsubtypemasterlist_i");

            accountSubType_i.SelectByIndex(subTypeFoundAt, true, true);

            // manually invoke the jquery event
            jQueryControl jSelect = accountSubType_i.AsjQueryControl();
            jSelect.InvokejQueryEvent(jQueryControl.jQueryControlEvents.Click);

        }



        /// <summary>
        /// Opens a random row from the grid in the active browser's first frame.
        /// </summary>
        [CodedStep("Open one of My Accounts")]
        public void Open_one_of_My_Accounts()
        {
            this.OpenAccountItem(true);
        }

        /// <summary>
        /// The sub-type steps pass contentIFrame1, which waits for that frame on every use.
        /// </summary>
        [CodedStep("Select SubType 'Provincial and Territorial Medical Association'")]
        public void Select_Provincial()
        {
            this.SelectAccountSubTypeByName("Provincial and Territorial Medical Association", contentIFrame1);
        }

        [CodedStep("Select SubType 'Affiliate'")]
        public void Select_Affiliate()
        {
            this.SelectAccountSubTypeByName("Affiliate", contentIFrame1);
        }

        [CodedStep("Select random SubType")]
        public void Select_Random_SubType()
        {
            this.SelectAccountSubTypeByName("random", contentIFrame1);
        }

        /// <summary>
        /// Clicks Save, waits for the footer text to clear, then asserts that the save icon is
        /// visible and the footer is empty.
        /// </summary>
        [CodedStep("Save the record")]
        public void Save()
        {

            this.Pages.AccountTestAccount.Save.Click();
            // count starts at 0 and is incremented before the test, so the loop checks at counts 1
            // to 9 and sleeps at most about 9 seconds. If the footer still has text after that,
            // the footer assertion below fails.
            int count = 0;
            // wait for saving to start
            while (++count < 10 && this.Pages.AccountTestAccount.FrameContentIFrame1.CrmFormFooterStatus.InnerText.Length > 0)
                System.Threading.Thread.Sleep(1000);

            Assert.AreEqual(true, this.Pages.AccountTestAccount.FrameContentIFrame1.SavefooterStatuscontrolImage.IsVisible(), "Save icon not visible");
            Assert.AreEqual("", this.Pages.AccountTestAccount.FrameContentIFrame1.CrmFormFooterStatus.InnerText, "footer status not empty");

        }

        /// <summary>
        /// Checks the same footer state as Save without clicking anything.
        /// </summary>
        [CodedStep("Verify NO unsaved changes")]
        public void WebTest_CodedStep6()
        {
            Assert.AreEqual(true, this.Pages.AccountTestAccount.FrameContentIFrame1.SavefooterStatuscontrolImage.IsVisible(), "Save icon not visible");
            Assert.AreEqual("", this.Pages.AccountTestAccount.FrameContentIFrame1.CrmFormFooterStatus.InnerText, "footer status not empty");
        }

        /// <summary>
        /// Reloads the page, waits for it, and pauses two more seconds. It then reads the owner
        /// lookup text in contentIFrame0 and asserts that it equals the fixed user name; no element
        /// is clicked.
        /// </summary>
        [CodedStep("Click on Owner field")]
        public void WebTest_CodedStep7()
        {
            ActiveBrowser.Refresh();
            ActiveBrowser.WaitUntilReady();
            System.Threading.Thread.Sleep(2000);
            // Here the frame is looked up by id, not through a FrameInfo wait as in
            // contentIFrame1.
            Browser owner = ActiveBrowser.Frames.ById("contentIFrame0");

            Assert.IsNotNull(owner);
            HtmlSpan assignLink = owner.Find.ByAttributes<HtmlSpan>("class=ms-crm-Lookup-Item-Read");
            Assert.IsNotNull(assignLink);
            Assert.AreEqual("crmusr User103", assignLink.InnerText);

        }

        /// <summary>
        /// Confirms the inline assign dialog, using the same button click as the last part of
        /// WebTest_CodedStep14.
        /// </summary>
        [CodedStep("Click Assign OK")]
        public void WebTest_CodedStep8()
        {
            this.Pages.AccountTestAccount.FrameInlineDialogIframe.ButBeginButtonTag.Click(uncheckedIfCheckbox: true);
        }

        /// <summary>
        /// Types the owner name into the lookup box of the inline dialog frame, so that dialog has
        /// to be open already, for example after the Assign click.
        /// </summary>
        [CodedStep("Enter text 'crmusr User103' in 'CrmOwnerLookupLeditText'")]
        public void WebTest_CodedStep9()
        {
            this.Pages.AccountTestAccount.FrameInlineDialogIframe.OwnerBrowser.Actions.SetText(this.Pages.AccountTestAccount.FrameInlineDialogIframe.CrmOwnerLookupLeditText, "crmusr User103");
        }

        [CodedStep("Navigate to : '/'")]
        public void WebTest_CodedStep0()
        {

            // Returns the active browser to the root path.
            ActiveBrowser.NavigateTo("/");

        }

        [CodedStep("Click Accounts Tab")]
        public void Click_Accounts_Tab()
        {
            // Waits up to 30000 ms for the Accounts link to be visible, then clicks it.
            Pages.WorkplaceMenu.NavAcctsLink.Wait.ForCondition((a, o) => ((HtmlAnchor)a).IsVisible(), false, null, 30000);
            Pages.WorkplaceMenu.NavAcctsLink.Click();
        }

        [CodedStep("Select Type 'Association'")]
        public void Select_Type_Association()
        {
            // Named selection, so the displayed Type is asserted to read Association afterwards.
            this.SelectAccountTypeByName("Association", contentIFrame1);
        }



        [CodedStep("Select random Type")]
        public void Select_Type_Random()
        {
            this.SelectAccountTypeByName("random", contentIFrame1);
        }


        /// <summary>
        /// Does in one step what the separate steps do: click Assign, type the owner name into the
        /// dialog's lookup, then click the dialog's confirm button.
        /// </summary>
        [CodedStep("Assign to FC")]
        public void WebTest_CodedStep14()
        {
            this.Pages.AccountTestAccount.AssignSpan.Click();
            // trigger pop-up dialoge per ajax into iFrame embedded below form

            this.Pages.AccountTestAccount.FrameInlineDialogIframe.OwnerBrowser.Actions.SetText(this.Pages.AccountTestAccount.FrameInlineDialogIframe.CrmOwnerLookupLeditText, "crmusr User103");
            this.Pages.AccountTestAccount.FrameInlineDialogIframe.ButBeginButtonTag.Click(uncheckedIfCheckbox: true);
        }


        [CodedStep("Click 'SaveCloseSpan'")]
        public void WebTest_CodedStep15()
        {
            // Saves and closes the form through its SaveClose span.
            this.Pages.AccountTestAccount.SaveCloseSpan.Click();
        }


        [CodedStep("Click Workplace Tab")]
        public void Click_Workplace_Tab() // Click Workplace Tab
        {
            // Clicks an image on the workplace menu to reach the Workplace area.
            Pages.WorkplaceMenu.InvisibleGifImage.Click();
        }


        /// <summary>
        /// Reads the account Type's displayed value from the workplace page's contentIFrame1 and
        /// logs it; only the value's presence is asserted.
        /// </summary>
        [CodedStep("Read Type'")]
        public void WebTest_CodedStep23()
        {
            HtmlDiv accountTypeDiv = this.Pages.WorkplaceMenu.FrameContentIFrame1.Find.ById<HtmlDiv>("new_accounttype");
            HtmlDiv accountTypeRefLine = accountTypeDiv.Find.ByExpression<HtmlDiv>("class=ms-crm-Inline-Value");
            Assert.IsNotNull(accountTypeRefLine);
            Log.WriteLine(accountTypeRefLine.InnerText);

        }






        /// <summary>
        /// Registers an alert handler that presses OK and then starts the dialog monitor, so alerts
        /// raised in later steps are dismissed.
        /// </summary>
        [CodedStep("New Coded Step")]
        public void IfElseAlertDialog_CodedStep()
        {


            // [if:IfChainAlertDialog]
            // please do not remove the comment block above or below, the webaii IDE uses for generating the code.               
            this.Manager.DialogMonitor.AddDialog(
            ArtOfTest.WebAii.Win32.Dialogs.AlertDialog.CreateAlertDialog(this.ActiveBrowser,
                ArtOfTest.WebAii.Win32.Dialogs.DialogButton.OK));
            this.Manager.DialogMonitor.Start();
            // [endif:IfChainAlertDialog]
        }



        /// <summary>
        /// Same as Select_Type_Random.
        /// </summary>
        [CodedStep("Select random Type")]
        public void Select_Type_Random1()
        {
            this.SelectAccountTypeByName("random", contentIFrame1);
        }

        /// <summary>
        /// Same handler registration as IfElseAlertDialog_CodedStep.
        /// </summary>
        [CodedStep("New Coded Step")]
        public void IfElseAlertDialog_CodedStep1()
        {


            // [if:IfChainAlertDialog]
            // please do not remove the comment block above or below, the webaii IDE uses for generating the code.               
            this.Manager.DialogMonitor.AddDialog(
            ArtOfTest.WebAii.Win32.Dialogs.AlertDialog.CreateAlertDialog(this.ActiveBrowser,
                ArtOfTest.WebAii.Win32.Dialogs.DialogButton.OK));
            this.Manager.DialogMonitor.Start();
            // [endif:IfChainAlertDialog]
        }



        /// <summary>
        /// Same as Select_Random_SubType.
        /// </summary>
        [CodedStep("Select random SubType")]
        public void Select_Random_SubType1()
        {
            this.SelectAccountSubTypeByName("random", contentIFrame1);
        }

        /// <summary>
        /// Same click, wait and checks as Save.
        /// </summary>
        [CodedStep("Save the record")]
        public void Save1()
        {
            this.Pages.AccountTestAccount.Save.Click();
            int count = 0;
            // wait for saving to start
            while (++count < 10 && this.Pages.AccountTestAccount.FrameContentIFrame1.CrmFormFooterStatus.InnerText.Length > 0)
                System.Threading.Thread.Sleep(1000);

            Assert.AreEqual(true, this.Pages.AccountTestAccount.FrameContentIFrame1.SavefooterStatuscontrolImage.IsVisible(), "Save icon not visible");
            Assert.AreEqual("", this.Pages.AccountTestAccount.FrameContentIFrame1.CrmFormFooterStatus.InnerText, "footer status not empty");

        }

        #endregion
    }
}
