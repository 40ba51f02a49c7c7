/*
 * Reads one console line and prints a fixed reply only when it exactly matches the expected
 * string.
 */
using System;

namespace ConsoleApplication1
{
    internal class Program
    {
        private static void Main(string[] args)
        {
	    string Input=Console.ReadLine();
	    // A null from end of input simply fails this comparison.
	    if(Input=="310141617")
		{
		Console.WriteLine("753197643");
		}
	    else
		{
		Console.WriteLine("...");
		}
        }
    }
}
