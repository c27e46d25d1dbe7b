// Stand-in for the web/Silverlight UI-automation framework: the page store and the find engine.
// A page is an XML file (see README, "Web stand-in"); finds and actions work on its elements.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Threading;
using System.Xml.Linq;

namespace ArtOfTest.WebAii.Core
{
    internal static class PageStore
    {
        // WEBAII_PAGES names the pages folder; by default the pages copied next to this assembly.
        internal static string Folder =>
            Environment.GetEnvironmentVariable("WEBAII_PAGES")
            ?? Path.Combine(Path.GetDirectoryName(typeof(PageStore).Assembly.Location), "pages");

        // http://host:port/a/b.aspx?x=1&y  ->  <folder>/host/a/b.aspx_x_1_y ; a path ending in / takes index.html
        internal static string FileFor(Uri url)
        {
            string path = url.AbsolutePath.EndsWith("/") ? url.AbsolutePath + "index.html" : url.AbsolutePath;
            string query = url.Query.TrimStart('?');
            string file = url.Host + path + (query.Length > 0 ? "_" + Regex.Replace(query, "[^A-Za-z0-9]", "_") : "");
            return Path.Combine(Folder, file.Replace('/', Path.DirectorySeparatorChar));
        }

        internal static XDocument Load(Uri url) => XDocument.Load(FileFor(url));
    }

    internal static class Waiting
    {
        internal static void Until(Func<bool> condition, int timeout, string what)
        {
            DateTime end = DateTime.Now.AddMilliseconds(timeout);
            while (!condition())
            {
                if (DateTime.Now >= end)
                    throw new TimeoutException("Timed out after " + timeout + " ms waiting for " + what);
                Thread.Sleep(100);
            }
        }
    }

    internal static class FindEngine
    {
        // Elements below a scope in document order; a frame's document is searched only from the frame itself.
        internal static IEnumerable<XElement> Descendants(XContainer scope)
        {
            foreach (XElement child in scope.Elements())
            {
                yield return child;
                if (child.Name.LocalName != "iframe")
                    foreach (XElement inner in Descendants(child))
                        yield return inner;
            }
        }

        // Text and XAML "text" attributes of an element and what it holds, with white space folded.
        internal static string TextOf(XElement element)
        {
            var text = element.DescendantNodesAndSelf().Select(node =>
                node is XText part ? part.Value : (string)(node as XElement)?.Attribute("text"));
            return Regex.Replace(string.Concat(text), @"\s+", " ").Trim();
        }

        // "|" separates parts; each part is searched inside the first element that the part before found.
        internal static IEnumerable<XElement> All(XContainer scope, IEnumerable<string> expression)
        {
            var parts = new List<List<string>> { new List<string>() };
            foreach (string clause in expression)
                if (clause == "|") parts.Add(new List<string>());
                else parts[parts.Count - 1].Add(clause);
            for (int i = 0; i < parts.Count - 1; i++)
            {
                scope = Part(scope, parts[i]).FirstOrDefault();
                if (scope == null) return Enumerable.Empty<XElement>();
            }
            return Part(scope, parts[parts.Count - 1]);
        }

        static IEnumerable<XElement> Part(XContainer scope, List<string> clauses)
        {
            IEnumerable<XElement> found = Descendants(scope);
            var filters = new List<KeyValuePair<string, string>>();
            foreach (string clause in clauses)
            {
                int eq = clause.IndexOf('=');
                string key = clause.Substring(0, eq).ToLowerInvariant(), value = clause.Substring(eq + 1);
                if (key == "xamlpath") found = Path(scope, value);
                else if (key == "tagindex")
                {
                    string[] tagAndIndex = value.Split(':');
                    found = Descendants(scope).Where(e => IsTag(e, tagAndIndex[0])).Skip(int.Parse(tagAndIndex[1])).Take(1);
                }
                else if (key == "virtualizedindex") found = scope.Elements().Skip(int.Parse(value)).Take(1);
                else filters.Add(new KeyValuePair<string, string>(key, value));
            }
            return found.Where(e => filters.All(f => Matches(e, f.Key, f.Value))).ToList();
        }

        // /tag[n]/tag[attr=value]/... : the n-th child with that tag, or the first with that attribute.
        static IEnumerable<XElement> Path(XContainer scope, string path)
        {
            foreach (string step in path.Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries))
            {
                Match m = Regex.Match(step, @"^([^\[]+)\[(.*)\]$");
                var children = scope.Elements().Where(e => IsTag(e, m.Groups[1].Value));
                string inside = m.Groups[2].Value;
                int eq = inside.IndexOf('=');
                scope = eq < 0
                    ? children.Skip(int.Parse(inside)).FirstOrDefault()
                    : children.FirstOrDefault(e => Matches(e, inside.Substring(0, eq).ToLowerInvariant(), inside.Substring(eq + 1)));
                if (scope == null) return Enumerable.Empty<XElement>();
            }
            return new[] { (XElement)scope };
        }

        static bool IsTag(XElement e, string tag) => string.Equals(e.Name.LocalName, tag, StringComparison.OrdinalIgnoreCase);

        static bool Matches(XElement e, string key, string value)
        {
            if (key == "tagname" || key == "xamltag") return IsTag(e, value);
            string actual = key == "textcontent"
                ? TextOf(e)
                : (string)e.Attributes().FirstOrDefault(a => string.Equals(a.Name.LocalName, key, StringComparison.OrdinalIgnoreCase));
            if (actual == null) return false;
            return value.StartsWith("^") ? actual.StartsWith(value.Substring(1)) : actual == value;
        }
    }
}
