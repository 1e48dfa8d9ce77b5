/*
 * Rounds a decimal to the nearest int using Math.Round's default to-even rule (2.5 gives 2, 3.5
 * gives 4); decimal.ToInt32 throws OverflowException outside the int range.
 */
using System;

namespace System
{
    public static class IntegerExtensions
    {
        public static int ToRoundedInteger(this decimal value)
        { 
            return decimal.ToInt32(Math.Round(value));
        }
    }
}
