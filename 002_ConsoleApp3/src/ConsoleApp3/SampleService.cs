/*
 * Maps an age to a three-band entrance fee and adds two integers, with no shared state.
 */
namespace ConsoleApp3
{
    public class SampleService
    {
        public int CalculateEntranceFee(int age)
        {
            if (age < 0)
            {
                throw new ArgumentException("Age cannot be negative");
            }

            // Bands: 0 to 11 free, 12 to 18 inclusive pay 600, 19 and over pay 1000.
            if (age >= 0 && age < 12)
            {
                return 0;
            }
            else if (age >= 12 && age <= 18)
            {
                return 600;
            }
            else
            {
                return 1000;
            }
        }

        public int add(int a, int b)
        {
            return a + b;
        }
    }
}
