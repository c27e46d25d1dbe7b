// Stand-in for the web/Silverlight UI-automation framework: manager, browsers, frames and finds.
// A browser holds one page file; no network, no script.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Win32;

namespace ArtOfTest.WebAii.Core
{
    public enum MouseClickType { LeftClick }

    public class Settings
    {
        public bool EnableSilverlight { get; set; }
    }

    public class Log
    {
        public void WriteLine(string message) => Console.WriteLine(message);
    }

    public class Manager
    {
        public Manager()
        {
            Current = this;
        }

        public static Manager Current { get; internal set; }

        public Settings Settings { get; } = new Settings();

        public IList<Browser> Browsers { get; } = new List<Browser>();

        public Browser ActiveBrowser => Browsers.LastOrDefault();

        public DialogMonitor DialogMonitor { get; } = new DialogMonitor();

        public void LaunchNewBrowser() => Browsers.Add(new Browser(new XDocument(new XElement("html")), null));

        // A pop-up here is the page that the URL names, resolved against the active browser's URL.
        public void WaitForNewBrowserConnect(string url, bool partialMatch, int timeout)
        {
            var uri = new Uri(new Uri(ActiveBrowser.Url), url);
            Waiting.Until(() => File.Exists(PageStore.FileFor(uri)), timeout, "a browser on " + uri);
            LaunchNewBrowser();
            ActiveBrowser.NavigateTo(uri.ToString());
        }
    }

    public class Browser
    {
        internal Browser(XContainer scope, string url)
        {
            Scope = scope;
            Url = url;
        }

        // The top page's document, or the iframe element that holds a frame's document.
        internal XContainer Scope { get; private set; }

        public string Url { get; private set; }

        public Find Find => new Find(this, Scope);

        public FramesCollection Frames => new FramesCollection(this);

        public Actions Actions { get; } = new Actions();

        // Relative URLs resolve against the browser's current URL.
        public void NavigateTo(string url)
        {
            Uri uri = Url == null ? new Uri(url) : new Uri(new Uri(Url), url);
            Scope = PageStore.Load(uri);
            Url = uri.ToString();
        }

        public void Refresh() => NavigateTo(Url);

        // A static page is ready, and its tree current, as soon as it is loaded.
        public void WaitUntilReady() { }

        public void RefreshDomTree() { }

        public void WaitForFrame(FrameInfo frame) => Waiting.Until(() => Frames[frame] != null, 10000, "frame " + frame.Id);

        public override string ToString() => Scope.ToString();
    }

    public class FrameInfo
    {
        // The stand-in finds a frame by id, name and src (without its query); the other values are not used.
        public FrameInfo(string id, string name, string src, string query, int index, bool visible, bool hasParent, string bodyId)
        {
            Id = id;
            Name = name;
            Src = src;
        }

        public string Id { get; }
        public string Name { get; }
        public string Src { get; }

        internal bool Matches(XElement iframe) =>
            (Id == "" || (string)iframe.Attribute("id") == Id)
            && (Name == "" || (string)iframe.Attribute("name") == Name)
            && (Src == "" || ((string)iframe.Attribute("src") ?? "").Split('?')[0] == Src);
    }

    public class FramesCollection
    {
        readonly Browser owner;

        internal FramesCollection(Browser owner)
        {
            this.owner = owner;
        }

        IEnumerable<XElement> Iframes => FindEngine.Descendants(owner.Scope).Where(e => e.Name.LocalName == "iframe");

        static Browser Open(XElement iframe) => iframe == null ? null : new Browser(iframe, (string)iframe.Attribute("src"));

        public Browser this[int index] => Open(Iframes.ElementAt(index));

        public Browser this[FrameInfo frame] => Open(Iframes.FirstOrDefault(frame.Matches));

        public Browser ById(string id) => Open(Iframes.FirstOrDefault(f => (string)f.Attribute("id") == id));

        public void WaitAllUntilReady() { }

        public void RefreshAllDomTrees() { }
    }

    public class Find
    {
        readonly XContainer scope;

        internal Find(Browser browser, XContainer scope)
        {
            AssociatedBrowser = browser;
            this.scope = scope;
        }

        public Browser AssociatedBrowser { get; }

        public T ById<T>(string id) where T : Element, new() => ByExpression<T>("id=" + id);

        public T ByAttributes<T>(params string[] attributes) where T : Element, new() => ByExpression<T>(attributes);

        public Element ByExpression(params string[] clauses) => ByExpression<Element>(clauses);

        public T ByExpression<T>(params string[] clauses) where T : Element, new() =>
            Element.Wrap<T>(FindEngine.All(scope, clauses).FirstOrDefault(), AssociatedBrowser);

        public IList<T> AllByTagName<T>(string tagName) where T : Element, new() =>
            FindEngine.All(scope, new[] { "tagname=" + tagName }).Select(e => Element.Wrap<T>(e, AssociatedBrowser)).ToList();
    }

    // The pages' expression definitions; the steps find through the controls' own expressions.
    public class HtmlFindExpression
    {
        public HtmlFindExpression(string[] clauses) { }
    }

    public class Actions
    {
        public void SetText(Element target, string text) => target.Node.SetAttributeValue("value", text);
    }
}
