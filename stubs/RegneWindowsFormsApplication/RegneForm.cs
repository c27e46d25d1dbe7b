// Stand-in for the calculator program under test: adds two numbers and shows the sum as the Danish program does.
using System;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace RegneWindowsFormsApplication
{
    public class RegneForm : Form
    {
        static readonly CultureInfo Danish = CultureInfo.GetCultureInfo("da-DK");

        readonly TextBox tbxTal1 = new TextBox { Name = "tbxTal1", Location = new Point(10, 10) };
        readonly TextBox tbxTal2 = new TextBox { Name = "tbxTal2", Location = new Point(10, 40) };
        readonly Button btnAdd = new Button { Name = "btnAdd", Text = "+", Location = new Point(10, 70) };
        readonly TextBox tbxResultat = new TextBox { Name = "tbxResultat", Location = new Point(10, 100) };

        public RegneForm()
        {
            Name = Text = "RegneForm";
            btnAdd.Click += (sender, e) => tbxResultat.Text = (Parse(tbxTal1) + Parse(tbxTal2)).ToString("F4", Danish);
            Controls.AddRange(new Control[] { tbxTal1, tbxTal2, btnAdd, tbxResultat });
        }

        static decimal Parse(TextBox textBox) => decimal.Parse(textBox.Text, Danish);

        [STAThread]
        static void Main()
        {
            Application.Run(new RegneForm());
        }
    }
}
