// Stand-in for the desktop UI-automation framework: a control found by its search properties among the Windows Forms
// controls of this process, and driven on its form's UI thread.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading;
using System.Windows.Forms;

namespace Microsoft.VisualStudio.TestTools.UITesting
{
    public class UITestControl
    {
        static readonly TimeSpan SearchTimeout = TimeSpan.FromSeconds(10);

        readonly UITestControl searchLimitContainer;
        readonly Type controlType;

        protected UITestControl(UITestControl searchLimitContainer, Type controlType)
        {
            this.searchLimitContainer = searchLimitContainer;
            this.controlType = controlType;
        }

        public static class PropertyNames
        {
            public const string Name = "Name";
            public const string ClassName = "ClassName";
            public const string ControlId = "ControlId";
            public const string ControlName = "ControlName";
        }

        public PropertyExpressionCollection SearchProperties { get; } = new PropertyExpressionCollection();

        public List<string> WindowTitles { get; } = new List<string>();

        internal T Invoke<T>(Func<Control, T> action)
        {
            var control = Find();
            return (T)control.Invoke(new Func<T>(() => action(control)));
        }

        internal void Invoke(Action<Control> action) => Invoke(control => { action(control); return true; });

        // Forms start on other threads, so the search is repeated until it finds the control or times out.
        Control Find()
        {
            var deadline = DateTime.UtcNow + SearchTimeout;
            while (true)
            {
                var control = searchLimitContainer == null ? FindForm() : FindIn(searchLimitContainer.Find());
                if (control != null)
                    return control;
                if (DateTime.UtcNow > deadline)
                    throw new InvalidOperationException($"No {GetType().Name} found where {string.Join(", ", SearchProperties)}.");
                Thread.Sleep(100);
            }
        }

        Control FindForm()
        {
            Shell.Start();
            Form[] forms;
            try
            {
                forms = Application.OpenForms.Cast<Form>().ToArray();
            }
            catch (InvalidOperationException)
            {
                return null; // a form opened or closed while copying: search again
            }
            return forms.FirstOrDefault(form => !form.IsDisposed && form.IsHandleCreated && (bool)form.Invoke(new Func<bool>(() => Matches(form))));
        }

        // The container itself may be the control: a window found by its name can be the button or text box wanted.
        Control FindIn(Control container) =>
            (Control)container.Invoke(new Func<Control>(() => SelfAndDescendants(container).FirstOrDefault(Matches)));

        static IEnumerable<Control> SelfAndDescendants(Control control) =>
            new[] { control }.Concat(control.Controls.Cast<Control>().SelectMany(SelfAndDescendants));

        bool Matches(Control control) => controlType.IsInstanceOfType(control) && SearchProperties.All(p => Matches(p, control));

        static bool Matches(PropertyExpression property, Control control)
        {
            switch (property.PropertyName)
            {
                case PropertyNames.Name: return property.Matches(control.Text) || property.Matches(control.Name);
                case PropertyNames.ControlName: return property.Matches(control.Name);
                case PropertyNames.ControlId: return property.Matches(Convert.ToString(control.Tag)); // Shell's windows keep their id in Tag
                default: return true; // e.g. ClassName: there are no Windows class names here
            }
        }
    }
}
