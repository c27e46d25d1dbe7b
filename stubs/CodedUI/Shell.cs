// Stand-in for the desktop UI-automation framework: the parts of the Windows shell that recorded tests use to start a
// program, as plain forms: the Start button, the Start menu with "Kør..." and the Run dialog ("Kør").
//
// OK in the Run dialog starts the program named in its "Åbn:" box: the program is looked up by its file name (the
// recorded folder is ignored) in the folder named by the environment variable CODEDUI_PROGRAMS, by default the folder
// of the running test assembly. Its Main runs in this process, so that tests can find its forms.
using System;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

namespace Microsoft.VisualStudio.TestTools.UITesting
{
    internal static class Shell
    {
        const string ProgramsVariable = "CODEDUI_PROGRAMS";

        static readonly Lazy<Thread> uiThread = new Lazy<Thread>(() => StartThread(() => Application.Run(StartWindow())));

        internal static void Start() => _ = uiThread.Value;

        static Form StartWindow()
        {
            var start = new Button { Text = "Start" };
            start.Click += (sender, e) => StartMenu().Show();
            return Window("Start", start);
        }

        static Form StartMenu()
        {
            var run = new Button { Text = "Kør..." };
            var menu = Window("Menuen Start", Holder("7", run));
            run.Click += (sender, e) =>
            {
                menu.Close();
                RunDialog().Show();
            };
            return menu;
        }

        static Form RunDialog()
        {
            var open = new ComboBox { Name = "Åbn:" };
            var ok = new Button { Text = "OK" };
            var dialog = Window("Kør", Holder("12298", open), Holder("1", ok));
            ok.Click += (sender, e) =>
            {
                StartProgram(open.Text);
                dialog.Close();
            };
            return dialog;
        }

        static Form Window(string title, params Control[] controls)
        {
            var form = new Form { Text = title };
            form.Controls.AddRange(controls);
            return form;
        }

        // A child window with a control id (kept in Tag) that holds one control.
        static Control Holder(string controlId, Control control)
        {
            var holder = new Panel { Tag = controlId, Dock = DockStyle.Top };
            holder.Controls.Add(control);
            return holder;
        }

        static void StartProgram(string path)
        {
            var fileName = path.Substring(path.LastIndexOfAny(new[] { '\\', '/' }) + 1);
            var folder = Environment.GetEnvironmentVariable(ProgramsVariable) ?? AppDomain.CurrentDomain.BaseDirectory;
            var program = Assembly.LoadFrom(Path.Combine(folder, fileName));
            StartThread(() => program.EntryPoint.Invoke(null, null));
        }

        static Thread StartThread(Action main)
        {
            var thread = new Thread(() => main()) { IsBackground = true };
            thread.SetApartmentState(ApartmentState.STA);
            thread.Start();
            return thread;
        }
    }
}
