// Stand-in for the desktop UI-automation framework: mouse and keyboard actions, done through the Windows Forms controls.
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Input;

namespace Microsoft.VisualStudio.TestTools.UITesting
{
    public static class Mouse
    {
        // The point within the control does not matter here.
        public static void Click(UITestControl control, Point relativeCoordinate) =>
            control.Invoke(c => { c.Select(); (c as IButtonControl)?.PerformClick(); });

        public static void DoubleClick(UITestControl control, Point relativeCoordinate) =>
            control.Invoke(c => { c.Select(); (c as TextBoxBase)?.SelectAll(); });
    }

    public static class Keyboard
    {
        public static void SendKeys(UITestControl control, string text, ModifierKeys modifierKeys)
        {
            if (text != "{Tab}" || modifierKeys != ModifierKeys.None)
                throw new NotSupportedException($"Only {{Tab}} without modifier keys is supported, not {modifierKeys} + {text}.");
            control.Invoke(c => c.FindForm().SelectNextControl(c, true, true, true, true));
        }
    }
}
