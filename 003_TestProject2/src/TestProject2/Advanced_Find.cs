/*
 * Steps for a browser test that opens Advanced Find from the CRM ribbon and switches to its pop-up
 * window. It then opens a random record from the result grid and switches to that record's pop-up
 * window. Like Accounts, it exposes a lazily created Pages object and a frame property that waits
 * for its frame on every read. The Type and SubType steps reuse the Accounts selection helpers by
 * creating an Accounts instance and passing it this class's contentIFrame0 frame.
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
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Silverlight;
using ArtOfTest.WebAii.Silverlight.UI;

namespace TestProject2
{
    [CodedWebTest(PreWebTestDialog = "", PostWebTestDialog = "", Timeout = "100000", CodeBehindPath = "", Code = "", ViewState = "", Version = "2.7.751.5", Extraction = "", BaseUrl = "", Status = "On")]
    public class Advanced_Find : BaseWebAiiTest
    {
        private Pages _pages;
        /// <summary>
        /// Created on first access from Manager.Current and reused for the rest of the test
        /// instance.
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

        /// <summary>
        /// Waits in the same way as contentIFrame1 in Accounts, but for contentIFrame0; the Type
        /// and SubType steps use it.
        /// </summary>
        private Browser Account_contentIFrame0
        {
            get
            {
                ActiveBrowser.Frames.WaitAllUntilReady();

                FrameInfo frame = new FrameInfo("contentIFrame0", "contentIFrame0", "", "", 1, false, false, "");

                ActiveBrowser.WaitForFrame(frame);

                return ActiveBrowser.Frames[frame];
            }
        }

        #region CodedSteps
        [CodedStep("Navigate to : '/'")]
        public void WebTest_CodedStep0()
        {

            ActiveBrowser.NavigateTo("/");

        }



        [CodedStep("Click 'SaveCloseSpan'")]
        public void WebTest_CodedStep15()
        {
            this.Pages.AccountTestAccount.SaveCloseSpan.Click();

        }

        [CodedStep("Click Workplace Tab")]
        public void Click_Workplace_Tab() // Click Workplace Tab
        {

            Pages.WorkplaceMenu.InvisibleGifImage.Click();
        }

        /// <summary>
        /// Retries until the ribbon's Advanced Find span is found and clicks it on the attempt
        /// where it appears. The ?. operators keep advancedFind null while either the tab or the
        /// span is missing, which keeps the loop going.
        /// </summary>
        [CodedStep(@"Click 'AdvancedFindSpan'")]
        public void Advanced_Find_CodedStep()  // Advanced Find Start Point
        {
            // This initial instance is replaced on the first pass of the loop.
            HtmlSpan advancedFind = new HtmlSpan();
            // attempt is pre-incremented in the loop test, so the body runs at most 30 times, one
            // second apart, before the assertion.
            int attempt = 0;
            do
            {
                HtmlControl basicTab = this.Pages.WorkplaceMenu.CRMRibbonManager.Find.ById<HtmlControl>("Mscrm.BasicHomeTab.Tools.AdvancedFind");

                advancedFind = basicTab?.Find.ByExpression<HtmlSpan>("command=|NoRelationship||Mscrm.OpenAdvancedFind");
                advancedFind?.Click();
                System.Threading.Thread.Sleep(1000);
            }
            while (advancedFind == null && ++attempt < 30);

            Assert.IsNotNull(advancedFind);
        }

        [CodedStep("Open record")]
        public void Advanced_Find_CodedStep1()
        {
            Random rnd = new Random();
            // row starts at -1, so this step always picks a random row.
            int row = -1;


            System.Threading.Thread.Sleep(2000);
            // Open the right frame 
            ActiveBrowser.Frames.RefreshAllDomTrees();
            ActiveBrowser.Frames.WaitAllUntilReady();
            // The result grid is looked up inside the frame named resultFrame, after all frame DOM
            // trees are refreshed.
            ArtOfTest.WebAii.Core.FrameInfo resultFrameInfo = new ArtOfTest.WebAii.Core.FrameInfo("resultFrame", "resultFrame", "https://crm-dev.crm.sample.example:5556/_static/blank.htm", "", 1, false, false, "resultFrame");
            ActiveBrowser.WaitForFrame(resultFrameInfo);
            ArtOfTest.WebAii.Core.Browser frame = ActiveBrowser.Frames[resultFrameInfo];
            Assert.IsNotNull(frame);
            HtmlTable gridTable = frame.Find.ByExpression<HtmlTable>("id=gridBodyTable", "class=ms-crm-List-Data");
            Assert.IsNotNull(gridTable);

            IList<HtmlTableRow> rows = gridTable.Find.AllByTagName<HtmlTableRow>("tr");
            Log.WriteLine("Number rows " + rows.Count());
            // Picks a data row below the header, capped at row 50: with 20 rows the pick is 1 to
            // 19, and with 120 rows it is 1 to 50.
            if (row < 1)
            {
                // because of paging (backend) limited to 50 rows 
                if (rows.Count < 51)
                    row = rnd.Next(1, rows.Count);
                else
                    row = rnd.Next(1, 51);

            }

            // A grid with only its header row has nothing to open.
            if (rows.Count > 1)
            {
                Log.WriteLine("Open record: " + row + " of " + rows.Count);
                // row 0 is header         


                HtmlControl accountCell = rows[row].Cells[1];
                Assert.IsNotNull(accountCell);
                // The row is scrolled into view before its cells are clicked.
                accountCell.ScrollToVisible();

                HtmlAnchor accountLink = rows[row].Cells[2].Find.ByExpression<HtmlAnchor>("tagname=a");
                Assert.IsNotNull(accountLink);

                Element accountName = rows[row].Cells[3].Find.ByExpression("tagname=nobr");
                Assert.IsNotNull(accountName);

                // The link title and the name from the fourth cell are logged before the clicks,
                // recording which record was opened.
                Log.WriteLine(accountLink.Title);
                Log.WriteLine(accountName.InnerText);

                accountCell.Click();
                accountLink.Click();


            }
            else
            {
                Log.WriteLine("No records to Open");
            }
        }

        [CodedStep("Connect to pop-up window : '/main.aspx?extraqs=&pagetype=advancedfind'")]
        public void Advanced_Find_CodedStep3()
        {
            // Waits up to 15000 ms for a new browser window at the Advanced Find URL, then waits
            // for the active browser to finish loading.
            Manager.WaitForNewBrowserConnect("/main.aspx?extraqs=&pagetype=advancedfind", true, 15000);
            Manager.ActiveBrowser.WaitUntilReady();
        }


        [CodedStep("Connect to pop-up window : '/main.aspx?etc=1&extraqs=%3f_gridType'")]
        public void Advanced_Find_CodedStep4()
        {
            // Same wait, for the window of the record opened from the grid.
            Manager.WaitForNewBrowserConnect("/main.aspx?etc=1&extraqs=%3f_gridType", true, 15000);
            Manager.ActiveBrowser.WaitUntilReady();
        }


        [CodedStep("Select random Type")]
        public void Select_Type_Random1()
        {
            // A fresh Accounts instance is created only to call its helper; the frame passed in is
            // this class's contentIFrame0.
            Accounts steps = new Accounts();
            steps.SelectAccountTypeByName("random", Account_contentIFrame0);
        }

        [CodedStep("Select random SubType")]
        public void Select_Random_SubType1()
        {
            // Same reuse for the sub-type helper, which returns without selecting when the list
            // has fewer than 2 options.
            Accounts steps = new Accounts();
            steps.SelectAccountSubTypeByName("random", Account_contentIFrame0);
        }
        #endregion
    }
}
