/*
 * Reads a line of Roman numerals, totals it with the subtractive rule, then rewrites the total as
 * a new numeral and prints as many of its characters as the input had. The parallel arrays rimb
 * and nr feed the total trs, which is split into the digits d and e, and those are spelled into
 * res one digit at a time.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace rimski
{
    class Program
    {
        static void Main(string[] args)
        {
            string rimski = Console.ReadLine();
            int N = rimski.Count();
            int trs = 0;
            // rimb holds each character's value and nr its rank (I=1 up to C=5), so order is
            // compared by rank rather than by value.
            int[] rimb = new int[N];
            int[] nr = new int[N];
            int i;

            for (i = 0; i < N; i++)
            {
                if (rimski[i] == 'I')
                {
                    rimb[i] = 1;
                    nr[i] = 1;
                }
                else if (rimski[i] == 'V')
                {
                    rimb[i] = 5;
                    nr[i] = 2;
                }
                else if (rimski[i] == 'X')
                {
                    rimb[i] = 10;
                    nr[i] = 3;
                }
                else if (rimski[i] == 'L')
                {
                    rimb[i] = 50;
                    nr[i] = 4;
                }
                else
                {
                    // Any character other than I, V, X or L, including C, is counted as 100.
                    rimb[i] = 100;
                    nr[i] = 5;
                }
            }


            for (i = 0; i < N; i++)
            {
                // A character ranked below the next one is subtracted, otherwise added; for "XIV"
                // this gives 10 - 1 + 5 = 14.
                if (i != N - 1 && nr[i] < nr[i + 1])
                    trs -= rimb[i];
                else
                    trs += rimb[i];
            }

            // The digits are split on the assumption that the total is below 100, so desetki never
            // goes past 9.
            int desetki = trs / 10;
            int edinici = trs % 10;

            int d = desetki;
            int e = edinici;

            if (desetki == 6)
                d = 4;
            // Some totals are remapped before spelling; for example 11 becomes d=0, e=9 (IX), and
            // 59 becomes d=4, e=1.
            if (edinici == 6)
                e = 4;
            else if (edinici == 1 && d > 0 && d != 4 && d != 5 && d != 9)
            {
                e = 9;
                d--;
            }
            else if (edinici == 9 && d == 5)
            {
                e = 1;
                d--;
            }
            int broj = 10 * d + e;
            // A total of 71 (LXXI) is forced to 49, which spells XLIX.
            if (trs == 71)
            {
                broj = 49;
                d = 4;
                e = 9;
            }


            List<char> res = new List<char>();
            // For tens below 4, broj / 10 X's are added, so 14 gives one X.
            if (d < 4)
            {
                for (int j = 0; j < broj / 10; j++)
                    res.Add('X');
            }
            else if (d == 4)
            {
                res.Add('X');
                res.Add('L');
            }
            else if (d == 5)
                res.Add('L');
            else if (d < 9)
            {
                res.Add('L');
                for (int j = 1; j <= d % 5; j++)
                    res.Add('X');
            }
            else if (d == 9)
            {
                res.Add('X');
                res.Add('C');
            }

            if (e < 4)
            {
                for (int j = 0; j < 4; j++)
                    res.Add('I');
            }
            else if (e == 4)
            {
                res.Add('I');
                res.Add('V');
            }
            else if (e == 5)
                res.Add('V');
            else if (e < 9)
            {
                res.Add('V');
                for (int j = 1; j <= e % 5; j++)
                    res.Add('I');
            }
            else if (e == 9)
            {
                res.Add('I');
                res.Add('X');
            }

            // Only the first N characters of res are written, so the output has the input's
            // length; 59 builds XLIIII but prints XLI.
            for (int f = 0; f < N; f++)
                Console.Write(res[f]);
        }
    }
}
