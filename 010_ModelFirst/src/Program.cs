/*
 * Console entry point; Main runs no statements and ignores its arguments.
 */
namespace ModelFirst
{
    class Program
    {
        static void Main(string[] args)
        {
        }
    }
}
