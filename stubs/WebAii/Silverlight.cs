// Stand-in for the web/Silverlight UI-automation framework: Silverlight apps and their visual trees.
// An app is an <object> element of the page whose children are its visual tree (see README).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using ArtOfTest.Common;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.ObjectModel;

namespace ArtOfTest.WebAii.Silverlight
{
    public class SilverlightApp
    {
        readonly Browser browser;
        readonly XElement host;

        internal SilverlightApp(Browser browser, XElement host)
        {
            this.browser = browser;
            this.host = host;
        }

        public VisualFind Find => new VisualFind(browser, host);
    }

    public static class SilverlightAppFinder
    {
        static List<XElement> Hosts(Browser browser) => FindEngine.All(browser.Scope, new[] { "tagname=object" }).ToList();

        public static IList<SilverlightApp> SilverlightApps(Browser browser) =>
            Hosts(browser).Select(host => new SilverlightApp(browser, host)).ToList();

        public static int GetSilverlightAppIndex(Browser browser, HtmlControl host) => Hosts(browser).IndexOf(host.Node);
    }

    public class VisualFind
    {
        readonly Browser browser;
        readonly XElement scope;

        internal VisualFind(Browser browser, XElement scope)
        {
            this.browser = browser;
            this.scope = scope;
        }

        internal T ByExpression<T>(params string[] clauses) where T : FrameworkElement, new() =>
            Element.Wrap<T>(FindEngine.All(scope, clauses).FirstOrDefault(), browser);

        public T ByName<T>(string name) where T : FrameworkElement, new() => ByExpression<T>("name=" + name);

        public IList<T> AllByName<T>(string name) where T : FrameworkElement, new() =>
            FindEngine.All(scope, new[] { "name=" + name }).Select(e => Element.Wrap<T>(e, browser)).ToList();
    }

    public class FrameworkElement : Element
    {
        public VisualFind Find => new VisualFind(OwnerBrowser, Node);

        public UserInteraction User => new UserInteraction(this);

        public T CastAs<T>() where T : FrameworkElement, new() => Wrap<T>(Node, OwnerBrowser);

        // The element is read from the live page on every access.
        public void Refresh() { }

        internal string this[string state]
        {
            get => (string)Node.Attribute(state);
            set => Node.SetAttributeValue(state, value);
        }
    }

    public class UserInteraction
    {
        readonly FrameworkElement target;

        internal UserInteraction(FrameworkElement target)
        {
            this.target = target;
        }

        /// <summary>
        /// This overload and the one below it ignore the point, reference, unit and modifier keys,
        /// whereas the framework's click moves the mouse to that offset on the element and clicks
        /// there with those keys held.
        /// </summary>
        public void Click() => Click(MouseClickType.LeftClick, 0, 0, OffsetReference.TopLeftCorner, ActionPointUnitType.Pixel, Keys.None);

        // A click on a check box toggles it; other clicks change nothing on a static page.
        public void Click(MouseClickType clickType, int x, int y, OffsetReference reference, ActionPointUnitType unit, Keys modifiers)
        {
            if (target.Node.Name.LocalName == "checkbox")
                target["ischecked"] = target["ischecked"] == "true" ? "false" : "true";
        }

        // Typed text goes in after the text already there.
        public void TypeText(string text, int keyHoldTime) => target["text"] += text;
    }
}

namespace ArtOfTest.WebAii.Silverlight.UI
{
    using ArtOfTest.WebAii.Silverlight;

    public class Border : FrameworkElement { }
    public class Button : FrameworkElement { }
    public class DatePicker : FrameworkElement { }
    public class Grid : FrameworkElement { }
    public class Image : FrameworkElement { }
    public class RadioButton : FrameworkElement { }
    public class Rectangle : FrameworkElement { }
    public class RepeatButton : FrameworkElement { }
    public class TabControl : FrameworkElement { }
    public class TabItem : FrameworkElement { }
    public class TextBlock : FrameworkElement { }
    public class ToggleButton : FrameworkElement { }
    public class VirtualizingStackPanel : FrameworkElement { }

    public class TextBox : FrameworkElement
    {
        public string Text
        {
            get => this["text"] ?? "";
            set => this["text"] = value;
        }
    }

    public class DatePickerTextBox : TextBox { }

    public class PasswordBox : FrameworkElement
    {
        public string Password
        {
            get => this["password"] ?? "";
            set => this["password"] = value;
        }
    }

    public class CheckBox : FrameworkElement
    {
        // "true" or "false"; anything else is the third state.
        public bool? IsChecked => this["ischecked"] == "true" ? true : this["ischecked"] == "false" ? false : (bool?)null;
    }

    // The items of a list or combo box are its child elements.
    public class ComboBox : FrameworkElement
    {
        public int SelectedIndex
        {
            get => int.Parse(this["selectedindex"] ?? "-1");
            set
            {
                if (value < -1 || value >= Node.Elements().Count())
                    throw new ArgumentOutOfRangeException(nameof(value), value, "The combo box has " + Node.Elements().Count() + " items.");
                this["selectedindex"] = value.ToString();
            }
        }
    }

    public class ListBox : FrameworkElement
    {
        public IList<FrameworkElement> Items => Node.Elements().Select(e => Wrap<FrameworkElement>(e, OwnerBrowser)).ToList();
    }
}

namespace Telerik.WebAii.Controls.Xaml
{
    using ArtOfTest.WebAii.Silverlight;

    public class GridViewCell : FrameworkElement { }
    public class RadButton : FrameworkElement { }
    public class RadComboBox : FrameworkElement { }
    public class RadComboBoxItem : FrameworkElement { }
    public class RadGridView : FrameworkElement { }

    public class RadTabItem : FrameworkElement
    {
        public string ItemText => this["header"];
    }

    public class RadPane : RadTabItem { }

    public class RadTreeViewItem : FrameworkElement
    {
        public void Select() => this["isselected"] = "true";
    }

    public class RadWindow : FrameworkElement
    {
        public bool IsOpen => this["isopen"] == "true";
    }
}
