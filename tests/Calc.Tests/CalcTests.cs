/*
 * xUnit tests of Calc covering arithmetic, powers, absolute values, factorials and hex or binary
 * conversion, using a field instance that xUnit creates anew for each test. Int, double, float and
 * long arguments reach the separate overloads, and expected errors go through ThrowsCalcException.
 */
using System;
using Calculate;
using Xunit;

public class CalcTests
{
    private readonly Calc calc = new Calc();

    // CalcException is internal, so callers catch it as Exception.
    private static void ThrowsCalcException(Action action)
    {
        // ThrowsAny passes for any exception subtype, so the type-name comparison is what pins the
        // exact exception.
        Assert.Equal("CalcException", Assert.ThrowsAny<Exception>(action).GetType().Name);
    }

    [Fact]
    public void Arithmetic()
    {
        Assert.Equal(5, calc.Add(2, 3));
        Assert.Equal(-1, calc.Subtract(2, 3));
        Assert.Equal(6.0, calc.Multiply(1.5, 4.0));
        // Integer operands 7 and 2 give 3.5, so Divide does not truncate the way C# integer
        // division would.
        Assert.Equal(3.5, calc.Divide(7, 2));
        Assert.Equal(0.5f, calc.Divide(1f, 2f));
    }

    [Fact]
    public void SquareMultipliesAndRejectsNegativeExponents()
    {
        Assert.Equal(8, calc.Square(2, 3));
        // Any exponent of zero yields 1, including zero to the zeroth power.
        Assert.Equal(1, calc.Square(0, 0));
        Assert.Equal(2.25, calc.Square(1.5, 2));
        // A negative exponent is rejected in each of the int, double and float overloads.
        ThrowsCalcException(() => calc.Square(2, -1));
        ThrowsCalcException(() => calc.Square(2.0, -1));
        ThrowsCalcException(() => calc.Square(2f, -1));
    }

    [Fact]
    public void AbsoluteAndNaN()
    {
        Assert.Equal(3, calc.Absolute(-3));
        Assert.Equal(2.5, calc.Absolute(-2.5));
        Assert.Equal(0f, calc.Absolute(0f));
        // NaN input raises CalcException rather than returning NaN.
        ThrowsCalcException(() => calc.Absolute(double.NaN));
        ThrowsCalcException(() => calc.Absolute(float.NaN));
    }

    [Fact]
    public void Factorial()
    {
        Assert.Equal(120, calc.Factorial(5));
        Assert.Equal(2432902008176640000L, calc.Factorial(20L));
    }

    [Fact]
    public void NumberBases()
    {
        Assert.Equal("ff", calc.ToHexaDemical(255));
        Assert.Equal("FF", calc.ToHexaDemical(255, true));
        Assert.Equal(255, calc.FromHexaDemical("ff"));
        Assert.Equal("1010", calc.ToBinary(10));
        Assert.Equal(10, calc.FromBinary("1010"));
        // Invalid hex digits surface as FormatException, not as CalcException.
        Assert.Throws<FormatException>(() => calc.FromHexaDemical("zz"));
    }

    [Fact]
    public void NegativeNumbersRoundTripAsTwosComplement()
    {
        // Negative ints convert as 32-bit two's complement, so -1 becomes eight f digits and
        // parses back to -1.
        Assert.Equal("ffffffff", calc.ToHexaDemical(-1));
        Assert.Equal(-1, calc.FromHexaDemical("ffffffff"));
        // -2 becomes 31 ones followed by a zero, so all 32 bits are written for negative values.
        Assert.Equal(new string('1', 31) + "0", calc.ToBinary(-2));
        Assert.Equal(-2, calc.FromBinary(calc.ToBinary(-2)));
    }
}
