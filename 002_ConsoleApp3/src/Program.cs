/// <summary>
/// Entry point prints one greeting and exits without using SampleService.
/// </summary>
class Program
{
    static void Main(string[] args)
    {
        Console.WriteLine("Hello, World!");
    }
}
