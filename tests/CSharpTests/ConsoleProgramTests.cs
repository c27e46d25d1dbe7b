/*
 * Runs the entry point of the assembly that holds ConsoleApp3.SampleService with an empty argument
 * array and checks that exactly one greeting line reaches the console.
 */
using System;
using System.IO;
using NUnit.Framework;

namespace CSharpTests
{
    public class ConsoleProgramTests
    {
        [Test]
        public void Main_PrintsGreeting()
        {
            var output = new StringWriter();
            TextWriter console = Console.Out;
            Console.SetOut(output);
            try
            {
                typeof(ConsoleApp3.SampleService).Assembly.EntryPoint.Invoke(null, new object[] { new string[0] });
            }
            finally
            {
                // Restoring the previous writer in finally keeps later output out of this
                // StringWriter even when Main throws.
                Console.SetOut(console);
            }

            Assert.That(output.ToString(), Is.EqualTo("Hello, World!" + Environment.NewLine));
        }
    }
}
