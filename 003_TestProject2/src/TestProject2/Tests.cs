/*
 * NUnit tests for SampleService.CalculateEntranceFee; each test builds its own service, so no
 * state is shared and Setup has nothing to prepare.
 */
using System;
using ConsoleApp3;
using NUnit.Framework;

namespace TestProject2
{
    [TestFixture]
    public class Tests
    {
        [SetUp]
        public void Setup()
        {
        }

        /// <summary>
        /// The cases sit on both sides of each fee boundary: 11 expects 0 but 12 expects 600, and
        /// 18 expects 600 but 19 expects 1000.
        /// </summary>
        [TestCase(0, 0)]
        [TestCase(11, 0)]
        [TestCase(12, 600)]
        [TestCase(18, 600)]
        [TestCase(19, 1000)]
        public void CalculateEntranceFee_ValidAge_ReturnInt(int age, int expectedResult)
        {
            // Arrange
            var SUT = new SampleService();
            // Act
            var result = SUT.CalculateEntranceFee(age);         
            //Assert
            Assert.That(result, Is.EqualTo(expectedResult));     
        }

        [TestCase(-1)]
        public void CalculateEntranceFee_InvalidAge_ReturnException(int age)
        {
            var _sut = new SampleService();
            Assert.Throws<ArgumentException>(() => _sut.CalculateEntranceFee(age));
        }
    }
}
