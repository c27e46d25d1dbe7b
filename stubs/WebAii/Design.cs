// Stand-in for the web/Silverlight UI-automation framework: test bases, step attributes,
// page templates, asserts and the dialog monitor.
using System;
using System.Collections.Generic;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.Exceptions;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Silverlight;

namespace ArtOfTest.WebAii.TestTemplates
{
    public class BaseTest
    {
        public Manager Manager => Manager.Current;

        public Browser ActiveBrowser => Manager.ActiveBrowser;

        public Log Log { get; } = new Log();

        /// <summary>
        /// This only makes a new Manager, which becomes Manager.Current through its constructor. No
        /// settings are read and nothing is started, unlike the framework's Initialize, which also
        /// starts the manager.
        /// </summary>
        public void Initialize() => new Manager();

        // Closes the browsers that the test opened.
        public void CleanUp() => Manager.Browsers.Clear();

        /// <summary>
        /// This only drops the current manager, and nothing is disposed. The framework's ShutDown
        /// also disposes the manager and closes its browsers.
        /// </summary>
        public static void ShutDown() => Manager.Current = null;
    }

    public class HtmlElementContainer
    {
        public HtmlElementContainer(Core.Find find)
        {
            Find = find;
        }

        public Core.Find Find { get; }

        public Browser OwnerBrowser => Find.AssociatedBrowser;

        public T Get<T>(params string[] clauses) where T : Element, new() =>
            Find.ByExpression<T>(clauses) ?? throw new FindException(clauses);
    }

    public class HtmlPage : HtmlElementContainer
    {
        public HtmlPage(string url, Core.Find find) : base(find) { }
    }

    public class XamlElementContainer
    {
        readonly VisualFind find;

        public XamlElementContainer(VisualFind find)
        {
            this.find = find;
        }

        public T Get<T>(params string[] clauses) where T : FrameworkElement, new() =>
            find.ByExpression<T>(clauses) ?? throw new FindException(clauses);
    }
}

namespace ArtOfTest.WebAii.Design
{
    using ArtOfTest.WebAii.TestTemplates;

    // The runner hands each step class its data row; the manager, browser and log come from the running manager.
    public class BaseWebAiiTest : BaseTest
    {
        public IDictionary<string, string> Data { get; set; }

        public WaitSync Wait { get; } = new WaitSync();
    }

    public class WaitSync
    {
        public void For<T>(Func<T, bool> condition, T target, bool invertCondition, int timeout) =>
            Waiting.Until(() => condition(target) != invertCondition, timeout, "the condition on " + typeof(T).Name);
    }
}

namespace ArtOfTest.WebAii.Design.Execution
{
    [AttributeUsage(AttributeTargets.Method)]
    public class CodedStepAttribute : Attribute
    {
        public CodedStepAttribute(string description)
        {
            Description = description;
        }

        public string Description { get; }

        public bool RequiresSilverlight { get; set; }
    }

    // Recorded test settings; the stand-in runner does not read them.
    [AttributeUsage(AttributeTargets.Class)]
    public class CodedWebTestAttribute : Attribute
    {
        public string PreWebTestDialog { get; set; }
        public string PostWebTestDialog { get; set; }
        public string Timeout { get; set; }
        public string CodeBehindPath { get; set; }
        public string Code { get; set; }
        public string ViewState { get; set; }
        public string Version { get; set; }
        public string Extraction { get; set; }
        public string BaseUrl { get; set; }
        public string Status { get; set; }
    }
}

namespace ArtOfTest.WebAii.Exceptions
{
    public class FindException : Exception
    {
        public FindException(string[] clauses) : base("No element found for: " + string.Join(" ", clauses)) { }
    }
}

namespace ArtOfTest.Common
{
    public enum OffsetReference { TopLeftCorner }

    public enum ActionPointUnitType { Pixel, Percentage }

    /// <summary>
    /// Only Exact and Contains exist here. The framework's StringCompareType has further kinds,
    /// such as StartsWith and EndsWith.
    /// </summary>
    public enum StringCompareType { Exact, Contains }

    public static class CompareUtils
    {
        public static bool StringCompare(string actual, string expected, StringCompareType compareType) =>
            actual != null && (compareType == StringCompareType.Contains ? actual.Contains(expected) : actual == expected);
    }
}

namespace ArtOfTest.Common.UnitTesting
{
    public class AssertException : Exception
    {
        public AssertException(string message) : base(message) { }
    }

    public static class Assert
    {
        public static void AreEqual<T>(T expected, T actual) => AreEqual(expected, actual, "");

        public static void AreEqual<T>(T expected, T actual, string message)
        {
            if (!EqualityComparer<T>.Default.Equals(expected, actual))
                throw new AssertException($"Expected <{expected}>, actual <{actual}>. {message}");
        }

        public static void IsNotNull(object value)
        {
            if (value == null) throw new AssertException("Value is null.");
        }
    }
}

namespace ArtOfTest.WebAii.Win32
{
    using ArtOfTest.WebAii.Win32.Dialogs;

    // No script raises alerts on a static page: the monitor only holds the handlers it was given.
    public class DialogMonitor
    {
        public IList<AlertDialog> Dialogs { get; } = new List<AlertDialog>();

        public bool IsMonitoring { get; private set; }

        public void AddDialog(AlertDialog dialog) => Dialogs.Add(dialog);

        public void Start() => IsMonitoring = true;
    }
}

namespace ArtOfTest.WebAii.Win32.Dialogs
{
    public enum DialogButton { OK }

    public class AlertDialog
    {
        public Browser ParentBrowser { get; private set; }

        public DialogButton Button { get; private set; }

        /// <summary>
        /// Here the dialog only records its browser and button. In the framework, such a dialog
        /// handles an alert when it appears by pressing that button, and no alert can appear on a
        /// static page.
        /// </summary>
        public static AlertDialog CreateAlertDialog(Browser parentBrowser, DialogButton button) =>
            new AlertDialog { ParentBrowser = parentBrowser, Button = button };
    }
}
