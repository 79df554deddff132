/*
 * Provides arithmetic for int, double and float, plus integer powers, absolute values, factorials
 * and hexadecimal and binary conversions, as methods on Calc that keep no state between calls. The
 * int Divide overload widens both operands and passes them to the double overload. The other
 * methods compute their results directly. A negative exponent in Square, or a value that fails
 * every sign test in Absolute, raises CalcException, which is declared below Calc.
 */
using System;

namespace Calculate
{
    public class Calc
    {
        public int Add(int FirstNumber, int SecondNumber)
        {
            return FirstNumber + SecondNumber;
        }
        public double Add(double FirstNumber, double SecondNumber)
        {
            return FirstNumber + SecondNumber;
        }
        public float Add(float FirstNumber, float SecondNumber)
        {
            return FirstNumber + SecondNumber;
        }

        public int Subtract(int FirstNumber, int SecondNumber)
        {
            return FirstNumber - SecondNumber;
        }
        public double Subtract(double FirstNumber, double SecondNumber)
        {
            return FirstNumber - SecondNumber;
        }
        public float Subtract(float FirstNumber, float SecondNumber)
        {
            return FirstNumber - SecondNumber;
        }

        public int Multiply(int FirstNumber, int SecondNumber)
        {
            return FirstNumber * SecondNumber;
        }
        public double Multiply(double FirstNumber, double SecondNumber)
        {
            return FirstNumber * SecondNumber;
        }
        public float Multiply(float FirstNumber, float SecondNumber)
        {
            return FirstNumber * SecondNumber;
        }

        /// <summary>
        /// Both operands become double before dividing, so Divide(7, 2) gives 3.5 rather than the 3
        /// of integer division.
        /// </summary>
        public double Divide(int FirstNumber, int SecondNumber)
        {
            return Divide(Convert.ToDouble(FirstNumber), Convert.ToDouble(SecondNumber));
        }
        /// <summary>
        /// Floating-point division by zero raises no exception here: 1.0 / 0 gives positive
        /// infinity and 0.0 / 0 gives NaN.
        /// </summary>
        public double Divide(double FirstNumber, double SecondNumber)
        {
            return FirstNumber / SecondNumber;
        }
        public float Divide(float FirstNumber, float SecondNumber)
        {
            return FirstNumber / SecondNumber;
        }

        /// <summary>
        /// Raises BaseNumber to Exponent by repeated multiplication. The result starts at the base,
        /// and the loop multiplies Exponent - 1 more times. For example, Square(3, 4) goes 3, 9,
        /// 27, 81. An exponent of zero returns 1 before the sign check, even for a base of zero.
        /// </summary>
        public int Square(int BaseNumber, int Exponent)
        {
            if (Exponent == 0)
            {
                return 1;
            }
            if (Exponent < 0)
            {
                throw new CalcException("Error : Exponent must be positive number");
            }

            int result = BaseNumber;

            for (int i = 0; i < Exponent - 1; i++)
            {
                result *= BaseNumber;
            }
            return result;
        }
        public double Square(double BaseNumber, int Exponent)
        {
            if (Exponent == 0)
            {
                return 1;
            }
            if (Exponent < 0)
            {
                throw new CalcException("Error : Exponent must be positive number");
            }

            double result = BaseNumber;

            for (int i = 0; i < Exponent - 1; i++)
            {
                result *= BaseNumber;
            }
            return result;
        }
        public float Square(float BaseNumber, int Exponent)
        {
            if (Exponent == 0)
            {
                return 1;
            }
            if (Exponent < 0)
            {
                throw new CalcException("Error : Exponent must be positive number");
            }

            float result = BaseNumber;

            for (int i = 0; i < Exponent - 1; i++)
            {
                result *= BaseNumber;
            }
            return result;
        }

        public int Absolute(int Number)
        {
            if (Number < 0)
            {
                return Number * -1;
            }
            if (Number == 0)
            {
                return 0;
            }
            if (Number > 0)
            {
                return Number;
            }
            throw new CalcException("Error : Unknown Error");
        }
        /// <summary>
        /// A NaN input makes all three comparisons false, so it reaches the CalcException at the
        /// end.
        /// </summary>
        public double Absolute(double Number)
        {
            if (Number < 0)
            {
                return Number * -1;
            }
            if (Number == 0)
            {
                return 0;
            }
            if (Number > 0)
            {
                return Number;
            }
            throw new CalcException("Error : Unknown Error");
        }
        public float Absolute(float Number)
        {
            if (Number < 0)
            {
                return Number * -1;
            }
            if (Number == 0)
            {
                return 0;
            }
            if (Number > 0)
            {
                return Number;
            }
            throw new CalcException("Error : Unknown Error");
        }

        /// <summary>
        /// The loop multiplies 1 through Number, so Factorial(4) gives 1*1*2*3*4 = 24. Zero or a
        /// negative Number skips the loop and returns 1. Already Factorial(13) is larger than int
        /// can hold.
        /// </summary>
        public int Factorial(int Number)
        {
            int result = 1;

            for (int i = 0; i < Number; i++)
            {
                result *= (i + 1);
            }
            return result;
        }
        /// <summary>
        /// The counter is an int compared against the long Number, and each product is taken in
        /// long.
        /// </summary>
        public long Factorial(long Number)
        {
            long result = 1;

            for (int i = 0; i < Number; i++)
            {
                result *= (i + 1);
            }
            return result;
        }

        /// <summary>
        /// The x and X format specifiers choose lower-case or upper-case digits. A negative value
        /// is written as its 32-bit two's complement, so -1 gives "ffffffff".
        /// </summary>
        public string ToHexaDemical(int DemicalNumber, bool letterOption = false)
        {
            if (letterOption == false)
            {
                return string.Format("{0:x}", DemicalNumber);
            }
            else if(letterOption==true)
            {
                return string.Format("{0:X}", DemicalNumber);
            }

            throw new CalcException("Error : letterOption is incorrect");
        }
        /// <summary>
        /// Parses base-16 text and throws FormatException on non-hex characters. For example, "ff"
        /// gives 255, and "ffffffff" reads back as -1.
        /// </summary>
        public int FromHexaDemical(string HexaDemicalNumber)
        {
            return Convert.ToInt32(HexaDemicalNumber, 16);
        }

        /// <summary>
        /// Writes the value in base 2 without leading zeros, for example 5 gives "101". Negative
        /// values come out as all 32 two's-complement bits.
        /// </summary>
        public string ToBinary(int DemicalNumber)
        {
            return Convert.ToString(DemicalNumber, 2);
        }
        public int FromBinary(string Binary)
        {
            return Convert.ToInt32(Binary, 2);
        }

        public double PI = Math.PI;
    }
    /// <summary>
    /// Declared without an access modifier, so it is internal. Callers outside the assembly can
    /// catch it only as Exception. The protected constructor lets it be rebuilt from
    /// SerializationInfo.
    /// </summary>
    [Serializable]
    class CalcException : Exception
    {
        public CalcException()
            : base()
        { }

        public CalcException(string message)
            : base(message)
        { }

        public CalcException(string message, Exception innerException)
            : base(message, innerException)
        { }

        protected CalcException(System.Runtime.Serialization.SerializationInfo info,
                                System.Runtime.Serialization.StreamingContext context)
            : base(info, context)
        { }
    }

}
