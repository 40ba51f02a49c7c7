/*
 * Tests several console programs by running each one's static, non-public Main through reflection,
 * with standard input supplied from a string and standard output captured. Each test builds its
 * input and expected text with Lines and compares the expected text with the whole captured
 * output.
 */
using System;
using System.IO;
using System.Reflection;
using Xunit;

// Console is one per process, so the tests that swap its input and output run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class ProgramTests
{
    // Runs the program's own Main with the given standard input and returns what it writes.
    static string Run(string type, string input)
    {
        var output = new StringWriter();
        Console.SetIn(new StringReader(input));
        Console.SetOut(output);
        // Passing true makes GetType throw if the assembly-qualified name does not resolve, and
        // Main is called with an empty argument array.
        Type.GetType(type, true).GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static)
            .Invoke(null, new object[] { new string[0] });
        return output.ToString();
    }

    /// <summary>
    /// Lines("a", "b") gives "a", newline, "b", newline, using the platform newline so the text
    /// matches output written by WriteLine.
    /// </summary>
    static string Lines(params string[] lines) => string.Concat(Array.ConvertAll(lines, l => l + Environment.NewLine));

    [Theory]
    [InlineData("310141617", "753197643")]
    [InlineData("310141618", "...")]
    public void ConsoleApplication1AnswersOnlyTheKnownInput(string input, string expected) =>
        Assert.Equal(Lines(expected), Run("ConsoleApplication1.Program, ConsoleApplication1", Lines(input)));

    [Theory]
    [InlineData("3", "23")]
    [InlineData("12", "44")]
    [InlineData("1000", "84")]
    public void FibonaciPrintsTwoDigitsOfTheFibonacciString(string input, string expected) =>
        Assert.Equal(Lines(expected), Run("FIBONACI.Program, FIBONACI", Lines(input)));

    [Fact]
    public void FibonaciRefusesAPositionWithNoTwoDigits() =>
        Assert.IsType<ArgumentOutOfRangeException>(Assert.Throws<TargetInvocationException>(
            () => Run("FIBONACI.Program, FIBONACI", Lines("0"))).InnerException);

    /// <summary>
    /// The first input line is the digit and the second is the bound; from 1 to 345, the digit 1
    /// appears 35 times as units, 40 as tens and 100 as hundreds, which totals 175.
    /// </summary>
    [Theory]
    [InlineData("345", "175")]
    [InlineData("5", "1")]
    public void CifreCountsTheDigitFromOneToTheNumber(string number, string expected) =>
        Assert.Equal(Lines(expected), Run("CIFRE.Program, CIFRE", Lines("1", number)));

    [Theory]
    [InlineData("LXVI", "XLIV")]
    [InlineData("LIX", "XLI")]
    [InlineData("LXXXI", "LXXIX")]
    [InlineData("vi", "vi")]
    public void RimskiProgramRearrangesListedNumeralsAndEchoesTheRest(string input, string expected) =>
        Assert.Equal(Lines(expected), Run("RIMSKI.Program, RIMSKI", Lines(input)));

    /// <summary>
    /// This type name uses a lower-case namespace in the RIMSKI assembly, and the expected text is
    /// compared without a trailing newline.
    /// </summary>
    [Theory]
    [InlineData("XVI", "XIV")]
    [InlineData("VII", "VII")]
    [InlineData("XC", "XC")]
    [InlineData("LXXII", "LXXII")]
    [InlineData("XXXI", "XXIX")]
    [InlineData("LIX", "XLI")]
    public void RimskiTwoWritesTheSmallerNumeral(string input, string expected) =>
        Assert.Equal(expected, Run("rimski.Program, RIMSKI", Lines(input)));
}
