// Stand-in for the web/Silverlight UI-automation framework: page elements and HTML controls.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Xml.Linq;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.jQuery;

namespace ArtOfTest.WebAii.ObjectModel
{
    public class Element
    {
        internal XElement Node { get; private set; }

        public Browser OwnerBrowser { get; private set; }

        public string InnerText => FindEngine.TextOf(Node);

        internal static T Wrap<T>(XElement node, Browser browser) where T : Element, new() =>
            node == null ? null : new T { Node = node, OwnerBrowser = browser };
    }
}

namespace ArtOfTest.WebAii.Controls.HtmlControls
{
    using ArtOfTest.WebAii.ObjectModel;

    public class HtmlControl : Element
    {
        public Core.Find Find => new Core.Find(OwnerBrowser, Node);

        public HtmlWait Wait => new HtmlWait(this);

        // No script runs on a static page, so a click changes nothing.
        public void Click(bool uncheckedIfCheckbox = false) { }

        /// <summary>
        /// This is empty here, while the framework scrolls the browser so that the element comes
        /// into view.
        /// </summary>
        public void ScrollToVisible() { }

        /// <summary>
        /// Here only a hidden attribute on the element or on one of its ancestors makes it
        /// invisible. CSS display and visibility, which the framework takes into account, are not
        /// looked at.
        /// </summary>
        public bool IsVisible() => Node.AncestorsAndSelf().All(e => e.Attribute("hidden") == null);

        public jQueryControl AsjQueryControl() => new jQueryControl();
    }

    public class HtmlWait
    {
        readonly HtmlControl control;

        internal HtmlWait(HtmlControl control)
        {
            this.control = control;
        }

        public void ForExists() =>
            Waiting.Until(() => control.Node.Document == control.OwnerBrowser.Scope.Document, 10000, "the element to exist");

        public void ForCondition(Func<HtmlControl, object, bool> condition, bool invertCondition, object custom, int timeout) =>
            Waiting.Until(() => condition(control, custom) != invertCondition, timeout, "the condition");
    }

    public class HtmlDiv : HtmlControl { }
    public class HtmlSpan : HtmlControl { }
    public class HtmlImage : HtmlControl { }
    public class HtmlButton : HtmlControl { }
    public class HtmlInputText : HtmlControl { }
    public class HtmlTable : HtmlControl { }
    public class HtmlTableCell : HtmlControl { }

    public class HtmlAnchor : HtmlControl
    {
        public string Title => (string)Node.Attribute("title");
    }

    public class HtmlTableRow : HtmlControl
    {
        public IList<HtmlTableCell> Cells =>
            Node.Elements().Where(e => e.Name.LocalName == "td" || e.Name.LocalName == "th")
                .Select(e => Wrap<HtmlTableCell>(e, OwnerBrowser)).ToList();
    }

    public class HtmlOption : HtmlControl
    {
        public string Text => InnerText;
    }

    public class HtmlSelect : HtmlControl
    {
        public IList<HtmlOption> Options => Node.Elements("option").Select(e => Wrap<HtmlOption>(e, OwnerBrowser)).ToList();

        // The option at the index becomes the selected one; no script runs, so the flags change nothing.
        public void SelectByIndex(int index, bool fireChange, bool fireClick)
        {
            XElement chosen = Node.Elements("option").ElementAt(index);
            foreach (XElement option in Node.Elements("option"))
                option.SetAttributeValue("selected", option == chosen ? "selected" : null);
        }
    }
}

namespace ArtOfTest.WebAii.jQuery
{
    public class jQueryControl
    {
        public enum jQueryControlEvents { Change, Click }

        // A static page has no script to handle the event.
        public void InvokejQueryEvent(jQueryControlEvents controlEvent) { }
    }
}
