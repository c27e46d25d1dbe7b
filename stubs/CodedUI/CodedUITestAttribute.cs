// Stand-in for the desktop UI-automation framework: marks a class of UI tests, run by MSTest like any test class.
using Microsoft.VisualStudio.TestTools.UnitTesting;

namespace Microsoft.VisualStudio.TestTools.UITesting
{
    public class CodedUITestAttribute : TestClassAttribute
    {
    }
}
