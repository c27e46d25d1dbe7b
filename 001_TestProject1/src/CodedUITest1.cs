/*
 * Runs one Coded UI test that drives a Windows calculator form through a UIMap. It launches the
 * application from the Start menu, types two numbers, clicks the add button, double-clicks the
 * result box and checks its text. The UIMap is created on first use and reused for all four calls,
 * which must run in this order because each step acts on windows opened by the one before.
 */
namespace TestProject1
{
    using System.CodeDom.Compiler;
    using System.Windows.Input;
    using System.Windows.Forms;
    using Microsoft.VisualStudio.TestTools.UITesting;
    using Microsoft.VisualStudio.TestTools.UITesting.WinControls;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    using Microsoft.VisualStudio.TestTools.UITest.Extension;
    using Keyboard = Microsoft.VisualStudio.TestTools.UITesting.Keyboard;


    /// <summary>
    /// Summary description for CodedUITest1
    /// </summary>
    [CodedUITest]
    public class CodedUITest1
    {
        private TestContext testContextInstance;

        UIMap map;

        public CodedUITest1()
        {
        }

        [TestMethod]
        public void CodedUITestMethod1()
        {

            // Must run first, since every later step searches for the form window that this launch
            // opens.
            this.UIMap.RecordedMethod_StartWinRegner();
            this.UIMap.RecordedMethod_ADD();
            this.UIMap.RecordedMethod1();
            // Compares the result text as a string, so a number shown with different formatting
            // fails the test.
            this.UIMap.AssertMethod1();
          
        }



        #region Properties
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

        #region Additional test attributes
        public UIMap UIMap
        {
            get
            {
                // The map is created once here, so all steps share the same cached control
                // objects.
                if ((this.map == null))
                {
                    this.map = new UIMap();
                }

                return this.map;
            }
        }

        #endregion
        #endregion
    }
}
