// Stand-in for the desktop UI-automation framework: namespaces that UI maps import without using any of their types.
namespace Microsoft.VisualStudio.TestTools.UITesting.HtmlControls
{
    internal static class Placeholder { }
}

namespace Microsoft.VisualStudio.TestTools.UITest.Extension
{
    internal static class Placeholder { }
}
