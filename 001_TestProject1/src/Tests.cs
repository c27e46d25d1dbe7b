/*
 * NUnit test class with one test, which checks that ConsoleApp3's SampleService.add returns the
 * sum of its two integer arguments.
 */
using NUnit.Framework;

namespace TestProject1
{
    public class Tests
    {
        [SetUp]
        public void Setup()
        {
        }

        [Test]
        public void Add_ReturnSum()
        {
            var sampleService = new ConsoleApp3.SampleService();

            var actual = sampleService.add(1, 2);

            // Passes only if add(1, 2) returns exactly 3.
            Assert.That(actual, Is.EqualTo(3));
        }
    }
}
