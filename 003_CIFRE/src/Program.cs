using System;
using System.Linq;

namespace CIFRE
{
    class Program
    {
        /// <summary>
        /// Counts decimal digits of b equal to c; b of zero or below gives 0.
        /// </summary>
        static int CountDigit (int c, long b)
        {
            int a = 0;
            while (b > 0)
            {
                if (b % 10 == c) a++;
                b /= 10;
            }
            return a;
        }
        static void Main(string[] args)
        {
            int c = int.Parse(Console.ReadLine());
            string z = Console.ReadLine();
            long b = long.Parse(z);
            int a = 0;
            int e = 1;
            int k = 0;
            while (k + 1 < z.Count())
            {
                e = e * 10;
                k++;
            }
            e = e / 10;
            // With z "345", k ends at 2 and e at 10, so a starts at 20, the count in 1 to 99, and i runs from 100.
            a = k * e;
            for (long i = e * 10; i <= b; i++)
            {
                a = a + CountDigit(c, i);
            }
            Console.WriteLine(a);
        }
    }
}
