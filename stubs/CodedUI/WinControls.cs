// Stand-in for the desktop UI-automation framework: the kinds of Windows controls a UI map searches for.
using System.Windows.Forms;

namespace Microsoft.VisualStudio.TestTools.UITesting.WinControls
{
    public class WinWindow : UITestControl
    {
        /// <summary>
        /// Any Windows Forms control matches here, a button or a text box as well as a form, while
        /// a Coded UI WinWindow matches only window-type controls.
        /// </summary>
        public WinWindow(UITestControl searchLimitContainer = null) : base(searchLimitContainer, typeof(Control)) { }
    }

    public class WinClient : UITestControl
    {
        /// <summary>
        /// Like WinWindow, this class and the two menu classes below match any control here, while
        /// Coded UI limits each of them to its own control type.
        /// </summary>
        public WinClient(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(Control)) { }
    }

    public class WinMenuBar : UITestControl
    {
        public WinMenuBar(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(Control)) { }
    }

    public class WinMenuItem : UITestControl
    {
        public WinMenuItem(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(Control)) { }
    }

    public class WinButton : UITestControl
    {
        public WinButton(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(Button)) { }
    }

    public class WinEdit : UITestControl
    {
        public WinEdit(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(TextBoxBase)) { }

        public string Text
        {
            get => Invoke(control => control.Text);
            set => Invoke(control => control.Text = value);
        }
    }

    public class WinComboBox : UITestControl
    {
        public WinComboBox(UITestControl searchLimitContainer) : base(searchLimitContainer, typeof(ComboBox)) { }

        public string EditableItem
        {
            get => Invoke(control => control.Text);
            set => Invoke(control => control.Text = value);
        }
    }
}
