using System;
using System.Collections;
using System.Collections.Generic;
using ArtOfTest.Common;
using ArtOfTest.WebAii;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.Controls;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.ActionDialogs;
using ArtOfTest.WebAii.Exceptions;
using ArtOfTest.WebAii.Find;
using ArtOfTest.WebAii.Win32;
using ArtOfTest.WebAii.Win32.Dialogs;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.TestTemplates;
using ArtOfTest.WebAii.Design;
using ArtOfTest.WebAii.Design.Execution;
using ArtOfTest.WebAii.Controls.Xaml;
using ArtOfTest.WebAii.Controls.Xaml.Media;
using ArtOfTest.WebAii.Design.WebControls;
using ArtOfTest.WebAii.Controls.HtmlControls.HtmlAsserts;
using ArtOfTest.WebAii.Controls.Xaml.Media.Effects;
using ArtOfTest.WebAii.Controls.Xaml.Shapes;

using Microsoft.VisualStudio.TestTools.UnitTesting;
using ArtOfTest.WebAii.Silverlight;
using ArtOfTest.WebAii.Silverlight.UI;
using Telerik.WebAii.Controls.Xaml;

namespace TestProject2
{
    /// <summary>
    /// Test template for VS unit tests. You can rename the class and file but DO NOT alter
    /// the contract of the class which derives from UnitTest (or one of its subclasses).
    /// The following are several highlights to some of the functionaltiy provided by
    /// WebAii though this is not meant to be a complete list. Please refer to the documentation
    /// to complete a list of all available features and their usage.
    ///
    /// - AUT Download - If your application is not local to this project, you can use the
    ///   "DownloadPublishFiles()" method to download files from a remote internet/intranet location
    ///   to a local folder. Once the file(s) are download you can then continue with the
    ///   launching of the application locally.
    /// - Project Settings - All project settings used by WebAii are located under the
    ///   "WebAii Settings" folder and depict default values when the project was created. To
    ///   change any setting at any location during your test, simply use the
    ///   "BaseTest.Settings" object.
    /// - Creating New Browsers - Windows Internet Explorer is the current browser supported by
    ///   WebAii. To create a new instance, you can use the BaseTest.LaunchNewBrowser() method.
    ///   This will launch a new instance based on the settings configured in the ArtOfTest.WebAii.config
    ///   file. You can call other overloads of this method to specify startup url, and arguments.
    ///   NOTE: Make sure to stop your automation browsers once you don't need them. This can be
    ///   done by calling the BaseTest.ActiveBrowser.Close() method or the Manager.CloseBrowsers() method.
    /// </summary>
    [TestClass]
    public class TelerikVSUnitTest1 : BaseTest
    {
        private TestContext testContextInstance = null;

        public TelerikVSUnitTest1()
        {
        }

        #region Additional test attributes

        //Use TestInitialize to run code before running each test
        [TestInitialize()]
        public void MyTestInitialize()
        {
            // Starts the WebAii framework before each test, so that Manager is ready.
            this.Initialize();
        }

        ////Use TestCleanup to run code after each test has run
        [TestCleanup()]
        public void MyTestCleanup()
        {
            // This method insures that the browser windows are closed between each run. If you do not
            // do this and do not close the browser in any other manner in your tests, you may end up with
            // many browser windows running and possible using lots of memory. Please do not delete this method
            // unless you no longer want to make sure all browser are closed
            this.CleanUp();
        }

        #endregion

        /// <summary>
        ///Gets or sets the test context which provides
        ///information about and functionality for the current test run.
        ///</summary>
        public TestContext TestContext
        {
            get
            {
                return testContextInstance;
            }
            set
            {
                testContextInstance = value;
            }
        }

        /// <summary>
        /// Use ClassInitialize to run code before running the first test in the class
        /// </summary>
        /// <param name="testContext">Provides metadata about running tests/test-run</param>
        [ClassInitialize()]
        public static void MyClassInitialize(TestContext testContext)
        {
        }

        /// <summary>
        /// Use ClassCleanup to run code after all tests in a class have run
        /// </summary>
        [ClassCleanup()]
        public static void MyClassCleanup()
        {
            // Call the following method to shut down the WebAii framework gracefully
            // This will automatically clean up automation browsers and other resources.
            // Not calling this could potentially leave automation browsers running on your machine.
            BaseTest.ShutDown();
        }

        #region Test Methods

        /// <summary>
        /// This is a sample test method
        /// </summary>
        [TestMethod]
        public void WorkingTest()
        {
            //Enable Silverlight plugin for DOM searches.
            Manager.Settings.EnableSilverlight = true;

            // Launch a new instance of Internet Explore and
            // block until it is launched.
            Manager.LaunchNewBrowser();

            // Navigate to initial application url
            ActiveBrowser.NavigateTo("http://localhost:62922/index.html");

            // Wait until browser is in a ready state
            ActiveBrowser.WaitUntilReady();

            // This call will get the latest dom for the browser
            ActiveBrowser.RefreshDomTree();

            // Get the first Silverlight app found in the page
            SilverlightApp silverlightApp = SilverlightAppFinder.SilverlightApps(ActiveBrowser)[0];

            // Silverlight Find helper finds to find a control in the silverlight
            // app.
            Button showButton =
                silverlightApp.Find.ByName<Button>("showButton");
            showButton.User.Click();

            // Find the window in the Silverlight app. The RadWindow derives from Control so
            // you can find it by using the Find Helper on the control
            RadWindow radWindow=silverlightApp.Find.ByName<RadWindow>("AWindow");

            Button populateButton = silverlightApp.Find.ByName<Button>("populateButton");
            populateButton.User.Click();

            try
            {
                ListBox listBox =
                    radWindow.Find.ByName<ListBox>("Elements");
                Assert.AreEqual(3, listBox.Items.Count);

                // Get the latest dom
                listBox.Refresh();

                IList<RadButton> deleteButtons =
                    listBox.Find.AllByName<RadButton>("DeleteElementButton");
                Assert.AreEqual(3, deleteButtons.Count);

                Log.WriteLine("ListBox Items Count :   " + listBox.Items.Count);
                Log.WriteLine("Delete Buttons Count :   " + deleteButtons.Count);
            }
            catch (TimeoutException ex)
            {
                Log.WriteLine("Listbox : " + ex);
                throw;
            }
        }

        #endregion
    }
}
