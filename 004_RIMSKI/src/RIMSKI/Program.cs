using System;

namespace RIMSKI
{
    class Program
    {
        /// <summary>
        /// Main reads one line, runs it through a fixed chain of exact string checks and writes the
        /// result; args is not used.
        /// </summary>
        static void Main(string[] args)
        {
            // ReadLine returns null at end of input; every comparison below is then false, and
            // WriteLine(null) prints an empty line.
            var s = Console.ReadLine();
            // Each check is a separate if, so all of them run in order against the current s.
            // Comparison is ordinal and case-sensitive, so "vi", " VI" or any unlisted string
            // matches nothing and is echoed unchanged. Entries that map a value to itself leave s
            // as it was.
            if (s == "I") s = "I";
            if (s == "II") s = "II";
            if (s == "III") s = "III";
            if (s == "IV") s = "IV";
            if (s == "V") s = "V";
            // Some entries rewrite s; here "VI" becomes "IV". Each replacement in the chain either
            // equals a string whose check has already run or has no check at all, so an input is
            // rewritten at most once: after "VI" becomes "IV", no later check matches "IV".
            if (s == "VI") s = "IV";
            if (s == "VII") s = "VII";
            if (s == "VIII") s = "VIII";
            if (s == "IX") s = "IX";
            if (s == "X") s = "X";
            if (s == "XI") s = "IX";
            if (s == "XII") s = "XII";
            if (s == "XIII") s = "XIII";
            if (s == "XIV") s = "XIV";
            if (s == "XV") s = "XV";
            if (s == "XVI") s = "XIV";
            if (s == "XVII") s = "XVII";
            if (s == "XVIII") s = "XVIII";
            if (s == "XIX") s = "XIX";
            if (s == "XX") s = "XX";
            if (s == "XXI") s = "XIX";
            if (s == "XXII") s = "XXII";
            if (s == "XXIII") s = "XXIII";
            if (s == "XXIV") s = "XXIV";
            if (s == "XXV") s = "XXV";
            if (s == "XXVI") s = "XXIV";
            if (s == "XXVII") s = "XXVII";
            if (s == "XXVIII") s = "XXVIII";
            if (s == "XXIX") s = "XXIX";
            if (s == "XXX") s = "XXX";
            if (s == "XXXI") s = "XXIX";
            if (s == "XXXII") s = "XXXII";
            if (s == "XXXIII") s = "XXXIII";
            if (s == "XXXIV") s = "XXXIV";
            if (s == "XXXV") s = "XXXV";
            if (s == "XXXVI") s = "XXXIV";
            if (s == "XXXVII") s = "XXXVII";
            if (s == "XXXVIII") s = "XXXVIII";
            if (s == "XXXIX") s = "XXXIX";
            if (s == "XL") s = "XL";
            if (s == "XLI") s = "XLI";
            if (s == "XLII") s = "XLII";
            if (s == "XLIII") s = "XLIII";
            if (s == "XLIV") s = "XLIV";
            if (s == "XLV") s = "XLV";
            if (s == "XLVI") s = "XLIV";
            if (s == "XLVII") s = "XLVII";
            if (s == "XLVIII") s = "XLVIII";
            if (s == "XLIX") s = "XLIX";
            if (s == "L") s = "L";
            if (s == "LI") s = "LI";
            if (s == "LII") s = "LII";
            if (s == "LIII") s = "LIII";
            if (s == "LIV") s = "LIV";
            if (s == "LV") s = "LV";
            if (s == "LVI") s = "LIV";
            if (s == "LVII") s = "LVII";
            if (s == "LVIII") s = "LVIII";
            // A replacement need not keep the input's leading letters. "LIX" becomes "XLI", and
            // "LX" through "LXIX" become the XL strings checked further up.
            if (s == "LIX") s = "XLI";
            if (s == "LX") s = "XL";
            if (s == "LXI") s = "XLI";
            if (s == "LXII") s = "XLII";
            if (s == "LXIII") s = "XLIII";
            if (s == "LXIV") s = "XLIV";
            if (s == "LXV") s = "XLV";
            if (s == "LXVI") s = "XLIV";
            if (s == "LXVII") s = "XLVII";
            if (s == "LXVIII") s = "XLVIII";
            if (s == "LXIX") s = "XLIX";
            if (s == "LXX") s = "LXX";
            if (s == "LXXI") s = "XLIX";
            if (s == "LXXII") s = "LXXII";
            if (s == "LXXIII") s = "LXXIII";
            if (s == "LXXIV") s = "LXXIV";
            if (s == "LXXV") s = "LXXV";
            if (s == "LXXVI") s = "LXXIV";
            if (s == "LXXVII") s = "LXXVII";
            if (s == "LXXVIII") s = "LXXVIII";
            // The key here is "LXXVIX", and "LXXIX" itself has no check. Typing "LXXIX" therefore
            // echoes it as read, while "LXXVIX" and "LXXXI" both yield "LXXIX".
            if (s == "LXXVIX") s = "LXXIX";
            if (s == "LXXX") s = "LXXX";
            if (s == "LXXXI") s = "LXXIX";
            if (s == "LXXXII") s = "LXXXII";
            if (s == "LXXXIII") s = "LXXXIII";
            if (s == "LXXXIV") s = "LXXXIV";
            if (s == "LXXXV") s = "LXXXV";
            if (s == "LXXXVI") s = "LXXXIV";
            if (s == "LXXXVII") s = "LXXXVII";
            if (s == "LXXXVIII") s = "LXXXVIII";
            if (s == "LXXXIX") s = "LXXXIX";
            if (s == "XC") s = "XC";
            if (s == "XCI") s = "XCI";
            if (s == "XCII") s = "XCII";
            if (s == "XCIII") s = "XCIII";
            if (s == "XCIV") s = "XCIV";
            if (s == "XCV") s = "XCV";
            if (s == "XCVI") s = "XCIV";
            if (s == "XCVII") s = "XCVII";
            if (s == "XCVIII") s = "XCVIII";
            if (s == "XCIX") s = "XCIX";
            // Prints s, which is either the line as read or the single replacement that matched.
            Console.WriteLine(s);
            // Waits for one more line before Main returns; the text read is discarded.
            Console.ReadLine();
        }
    }
}
