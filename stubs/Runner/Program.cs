// Stand-in for the web/Silverlight framework's test runner: runs a class's coded steps on a page.
// mono ArtOfTest.Runner.exe <assembly> <class> <url> [data.csv] [step ...]
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.Design;
using ArtOfTest.WebAii.Design.Execution;

namespace ArtOfTest.Runner
{
    public static class Program
    {
        /// <summary>
        /// The framework's own runner is given test= or list= arguments that name saved test or
        /// test-list files; this stub instead takes an assembly, a class and a start URL, then an
        /// optional CSV data file and step names.
        /// </summary>
        public static int Main(string[] args)
        {
            if (args.Length < 3)
            {
                Console.Error.WriteLine("usage: ArtOfTest.Runner.exe <assembly> <class> <url> [data.csv] [step ...]");
                return 2;
            }
            Type type = Assembly.LoadFrom(args[0]).GetType(args[1], true);
            bool hasData = args.Length > 3 && args[3].EndsWith(".csv", StringComparison.OrdinalIgnoreCase);
            var rows = hasData ? ReadRows(args[3]) : new List<IDictionary<string, string>> { new Dictionary<string, string>() };
            var steps = type.GetMethods(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly)
                .Where(m => m.GetCustomAttribute<CodedStepAttribute>() != null)
                .OrderBy(m => m.MetadataToken)
                .ToList();
            string[] named = args.Skip(hasData ? 4 : 3).ToArray();
            if (named.Length > 0)
                steps = named.Select(name => steps.FirstOrDefault(m => m.Name == name)
                    ?? throw new ArgumentException("No coded step " + name + " in " + type)).ToList();

            var manager = new Manager();
            manager.LaunchNewBrowser();
            manager.ActiveBrowser.NavigateTo(args[2]);
            int result = Run(type, rows, steps);
            Console.WriteLine("Final page (" + manager.ActiveBrowser.Url + "):");
            Console.WriteLine(manager.ActiveBrowser);
            return result;
        }

        static int Run(Type type, List<IDictionary<string, string>> rows, List<MethodInfo> steps)
        {
            foreach (var row in rows)
            {
                var test = (BaseWebAiiTest)Activator.CreateInstance(type);
                test.Data = row;
                foreach (MethodInfo step in steps)
                {
                    Console.Write(step.GetCustomAttribute<CodedStepAttribute>().Description + " ... ");
                    try
                    {
                        step.Invoke(test, null);
                    }
                    catch (TargetInvocationException e)
                    {
                        Console.WriteLine("FAILED: " + e.InnerException);
                        return 1;
                    }
                    Console.WriteLine("passed");
                }
            }
            return 0;
        }

        // A header row, then one row a line; values are separated by commas, without quoting.
        static List<IDictionary<string, string>> ReadRows(string path)
        {
            var lines = File.ReadAllLines(path).Where(line => line.Trim().Length > 0).ToList();
            string[] header = lines[0].Split(',');
            return lines.Skip(1)
                .Select(line => (IDictionary<string, string>)header.Zip(line.Split(','), (k, v) => new { k, v }).ToDictionary(p => p.k.Trim(), p => p.v))
                .ToList();
        }
    }
}
