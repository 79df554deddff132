/*
 * Top-level statements create one Calc and print a labelled result for each operation; the literal
 * suffixes (a decimal point, f, L) pick the double, float or long overloads, and plain integers
 * pick the int ones.
 */
using System;
using Calculate;

var calc = new Calc();
Console.WriteLine($"Add(2, 3) = {calc.Add(2, 3)}");
Console.WriteLine($"Subtract(2.5, 1.0) = {calc.Subtract(2.5, 1.0)}");
Console.WriteLine($"Multiply(1.5f, 4f) = {calc.Multiply(1.5f, 4f)}");
Console.WriteLine($"Divide(7, 2) = {calc.Divide(7, 2)}");
Console.WriteLine($"Square(2, 10) = {calc.Square(2, 10)}");
Console.WriteLine($"Absolute(-4.5) = {calc.Absolute(-4.5)}");
// 20 is the largest n whose factorial, 2432902008176640000, still fits in a long.
Console.WriteLine($"Factorial(20L) = {calc.Factorial(20L)}");
Console.WriteLine($"ToHexaDemical(255, true) = {calc.ToHexaDemical(255, true)}");
Console.WriteLine($"FromHexaDemical(\"ff\") = {calc.FromHexaDemical("ff")}");
Console.WriteLine($"ToBinary(10) = {calc.ToBinary(10)}");
Console.WriteLine($"FromBinary(\"1010\") = {calc.FromBinary("1010")}");
Console.WriteLine($"PI = {calc.PI}");
