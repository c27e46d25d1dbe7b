using System;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Threading.Tasks;
using System.Xml.Linq;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.Core;
using NUnit.Framework;
using TestProject2;

namespace CSharpTests
{
    // Accounts, Advanced_Find and Select_Active run through the runner on the CRM site's stand-in pages.
    public class CrmStepsTests
    {
        /// <summary>
        /// With PageStore.FileFor the root path "/" becomes index.html under a folder named for the
        /// host, and the port is not part of the file name; WithPage edits that same file.
        /// </summary>
        const string Site = "https://crm-dev.company.example:5556/";

        static readonly string[] AdvancedFindSteps =
        {
            "WebTest_CodedStep0", "Click_Workplace_Tab", "Advanced_Find_CodedStep", "Advanced_Find_CodedStep3",
            "Advanced_Find_CodedStep1", "Advanced_Find_CodedStep4", "Select_Type_Random1", "Select_Random_SubType1",
        };

        [Test]
        public void Accounts_AllSteps_LeaveATypeAndSubtypeChosenAndAlertsWatched()
        {
            // No step names follow the type, so the step list is left to the runner; only the exit
            // code 0 is required here.
            Run(0, "Accounts");

            var form = new Pages(Manager.Current).AccountTestAccount.FrameContentIFrame1;
            Assert.That(Selected(form.NewAccounttypeISelect), Is.Not.Null.And.Not.Empty);
            Assert.That(Selected(form.NewAccountsubtypemasterlistISelect), Is.Not.Null.And.Not.Empty);
            Assert.That(Manager.Current.DialogMonitor.Dialogs, Has.Count.EqualTo(2));
            Assert.That(Manager.Current.DialogMonitor.IsMonitoring, Is.True);
        }

        [Test]
        public void Advanced_Find_NamedSteps_ChooseTypeAndSubtypeInTheRecordWindow()
        {
            string output = Run(0, "Advanced_Find", AdvancedFindSteps);

            // The output must give a record number from 1 to 4 out of 5, then a line that starts
            // with "Open"; \r? accepts either line ending.
            Assert.That(output, Does.Match(@"Open record: [1-4] of 5\r?\nOpen .+\r?\n"));
            Assert.That(Manager.Current.Browsers, Has.Count.EqualTo(3));
            // The record window's frame is checked twice, once for the type through the Pages
            // model and once for the subtype by a direct find by id.
            Browser record = Manager.Current.ActiveBrowser.Frames.ById("contentIFrame0");
            Assert.That(Selected(new Pages(Manager.Current).AccountTestAccount.FrameContentIFrame0.NewAccounttypeISelect),
                Is.Not.Null.And.Not.Empty);
            Assert.That(Selected(record.Find.ById<HtmlSelect>("new_accountsubtypemasterlist_i")), Is.Not.Null.And.Not.Empty);
        }

        [Test]
        public void Select_Active_ClicksTheSelectValuesDialog()
        {
            string output = Run(0, "Select_Active");

            // Each step result is printed as "<name> ... passed", so this requires exactly four
            // passing results.
            Assert.That(Regex.Matches(output, @" \.\.\. passed").Count, Is.EqualTo(4));
        }

        [Test]
        public void SelectByName_TakesTheNamedTypeAndFailsOnANameNotInTheList()
        {
            Run(0, "Accounts", "Select_Type_Association");
            Browser form = Manager.Current.ActiveBrowser.Frames.ById("contentIFrame1");
            HtmlSelect type = new Pages(Manager.Current).AccountTestAccount.FrameContentIFrame1.NewAccounttypeISelect;
            Assert.That(Selected(type), Is.EqualTo("Association"));

            // Each call must fail with the framework's AssertException, which the test treats as
            // the outcome for a name not in the list; the last assertion checks that the failed
            // calls left the earlier choice in place.
            Assert.Throws<ArtOfTest.Common.UnitTesting.AssertException>(() => new Accounts().SelectAccountTypeByName("Gold", form));
            Assert.Throws<ArtOfTest.Common.UnitTesting.AssertException>(() => new Accounts().SelectAccountSubTypeByName("Gold", form));

            Assert.That(Selected(type), Is.EqualTo("Association"));
        }

        // The ribbon's button renders a moment after the page: the step looks again until it is there.
        [Test]
        public void Advanced_Find_ClicksTheButtonOnceItIsRendered()
        {
            WithPage(page => page.Descendants("span").Single(s => s.Attribute("command") != null).Remove(),
                () => Run(0, "Advanced_Find", "WebTest_CodedStep0"));
            Browser browser = Manager.Current.ActiveBrowser;
            // The navigation starts 1.5 s later, after WithPage has put WEBAII_PAGES back, so it
            // reads the unchanged page that still has the span; meanwhile the step called directly
            // below must keep looking. Waiting on the task surfaces any error from the navigation
            // before the test ends.
            Task rendered = Task.Delay(1500).ContinueWith(_ => browser.NavigateTo(Site));

            new Advanced_Find().Advanced_Find_CodedStep();

            rendered.Wait();
        }

        [Test]
        public void SelectAccountSubTypeByName_WithFewerThanTwoOptions_SelectsNothing()
        {
            // Removing every option but the first leaves the subtype list with a single option.
            WithPage(page => page.Descendants("select").Single(s => (string)s.Attribute("id") == "new_accountsubtypemasterlist_i")
                .Elements("option").Skip(1).Remove(),
                () => Run(0, "Accounts", "Select_Random_SubType"));

            Assert.That(Selected(new Pages(Manager.Current).AccountTestAccount.FrameContentIFrame1.NewAccountsubtypemasterlistISelect), Is.Null);
        }

        [Test]
        public void Checks_FailWhenThePageShowsAnotherValue()
        {
            string output = null;
            // Each edit puts a value on the top page that one check does not expect; Run with 1
            // requires the failing exit code, and the output must name the failed step and carry
            // the check's message.
            WithPage(page => page.Descendants("div").Single(d => (string)d.Attribute("id") == "footer_statuscontrol").Value = "unsaved changes",
                () => output = Run(1, "Accounts", "WebTest_CodedStep6"));
            Assert.That(output, Does.Contain("Verify NO unsaved changes ... FAILED").And.Contain("footer status not empty"));

            WithPage(page => page.Descendants("div").Single(d => (string)d.Attribute("class") == "ms-crm-Inline-Value").Value = "Corporate",
                () => output = Run(1, "Accounts", "Select_Type_Association"));
            Assert.That(output, Does.Contain("FAILED").And.Contain("Expected <Association>, actual <Corporate>"));

            WithPage(page => page.Descendants("span").Single(s => (string)s.Attribute("class") == "ms-crm-Lookup-Item-Read").Value = "crmusr User104",
                () => output = Run(1, "Accounts", "WebTest_CodedStep7"));
            Assert.That(output, Does.Contain("Click on Owner field ... FAILED").And.Contain("Expected <crmusr User103>, actual <crmusr User104>"));
        }

        // The text of the select's selected option, or null when none is selected.
        static string Selected(HtmlSelect select) => select.Find.ByExpression<HtmlOption>("selected=selected")?.Text;

        static string Run(int expected, string type, params string[] steps)
        {
            var output = new StringWriter();
            TextWriter console = Console.Out;
            Console.SetOut(output);
            int result;
            try
            {
                string assembly = Path.Combine(TestContext.CurrentContext.TestDirectory, "TestProject2.dll");
                // The arguments go in this order: the step assembly's path, the type's full name,
                // the site address, then any step names.
                result = ArtOfTest.Runner.Program.Main(new[] { assembly, "TestProject2." + type, Site }.Concat(steps).ToArray());
            }
            finally
            {
                Console.SetOut(console);
            }

            // The captured output serves as the failure message, so a wrong exit code shows what
            // the runner printed.
            Assert.That(result, Is.EqualTo(expected), output.ToString());
            return output.ToString();
        }

        // Runs with the site's top page changed, from a pages folder of its own.
        static void WithPage(Action<XDocument> change, Action run)
        {
            // A random folder under the temp path gives each call its own copy of the page,
            // written where PageStore.FileFor looks for the site's root.
            string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
            string file = Path.Combine(folder, "crm-dev.company.example", "index.html");
            XDocument page = XDocument.Load(Path.Combine(TestContext.CurrentContext.TestDirectory, "pages", "crm-dev.company.example", "index.html"));
            change(page);
            Directory.CreateDirectory(Path.GetDirectoryName(file));
            page.Save(file);

            string pages = Environment.GetEnvironmentVariable("WEBAII_PAGES");
            Environment.SetEnvironmentVariable("WEBAII_PAGES", folder);
            try
            {
                run();
            }
            finally
            {
                // Setting the saved value back in finally restores the default folder even if the
                // run throws; when the variable had been unset, the saved value is null and
                // setting null removes the variable again.
                Environment.SetEnvironmentVariable("WEBAII_PAGES", pages);
            }
        }
    }
}
