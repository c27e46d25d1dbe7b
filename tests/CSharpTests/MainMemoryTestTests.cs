using System.Diagnostics;
using System.IO;
using NUnit.Framework;

namespace CSharpTests
{
    public class MainMemoryTestTests
    {
        // The step looks for the runner's own process, so the runner runs as a process of its own.
        [Test]
        public void CheckMemory_AppendsTimeAndMegabytesOfRunner()
        {
            string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
            Directory.CreateDirectory(folder);
            string bin = TestContext.CurrentContext.TestDirectory;
            var start = new ProcessStartInfo(Path.Combine(bin, "ArtOfTest.Runner.exe"),
                $"\"{Path.Combine(bin, "TestProject2.dll")}\" TestProject2.MainMemoryTest http://localhost:62922/index.html")
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                WorkingDirectory = folder,
            };

            using (Process runner = Process.Start(start))
            {
                string output = runner.StandardOutput.ReadToEnd();
                runner.WaitForExit();
                Assert.That(runner.ExitCode, Is.Zero, output);
                Assert.That(output, Does.Contain("Check used memory ... passed"));
            }

            // On this machine the Windows path c:\temp\memoryTest.txt is a file of that name in the working folder.
            string[] lines = File.ReadAllLines(Path.Combine(folder, @"c:\temp\memoryTest.txt"));
            Assert.That(lines, Has.Length.EqualTo(1));
            Assert.That(lines[0], Does.Match(@"^.+: [1-9][0-9]*$"));
        }
    }
}
