/*
 * Reads a record held as a list of attributes, each an array of values whose sub-values are
 * separated by tabs, using 1-based positions. DmsData fetches the text at an attribute, value or
 * sub-value position, and DCount counts the entries at one level. A bad position yields an empty
 * string or 0 instead of an exception.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace Navigator.Core.Common
{
    public static class DynamicArrayExtention
    {
        private static string ValueMark { get { return "\n"; } }
        private static string SubValueMark { get { return "\t"; } }

        public static string DmsData(this List<string[]> data, int am, int vm = 0, int svm = 0)
        {
            string returnString = string.Empty;
            // Positions are 1-based, and 0 means "not given" and becomes -1, so an am of 0 or less
            // returns an empty string.
            am = am - 1;
            vm = vm - 1;
            svm = svm - 1;

            // Check am is valid
            if (am >= 0)
            {
                // Check required value
                if (svm < 0 & vm < 0)
                {
                    try
                    {
                        // With no value position, all values of the attribute are joined back
                        // together with newlines.
                        returnString = string.Join(ValueMark, data[am]);
                    }
                    catch
                    {
                        returnString = string.Empty;
                    }
                }
                else if (vm >= 0 & svm < 0)
                {
                    try
                    {
                        returnString = string.Join(SubValueMark, new string[] { data[am][vm] });
                    }
                    catch
                    {
                        returnString = string.Empty;
                    }
                }
                else
                {
                    try
                    {
                        // Example: with attribute values ["a", "b\tc"], positions (1, 2, 2) return
                        // "c". A sub-value asked for with no value position indexes -1 and returns
                        // empty.
                        returnString = data[am][vm].SplitSubValues()[svm];
                    }
                    catch
                    {
                        returnString = string.Empty;
                    }
                }
            }

            return returnString;
        }

        public static int DmsCount<T>(this List<T> data)
        {
            // Returns the count plus one, so a list of 3 items gives 4.
            return data.Count() + 1;
        }

        public static List<string[]> BuildValues(this List<string> data)
        {
            List<string[]> result = new List<string[]>();

            foreach (var item in data)
            {
                // Each string becomes one attribute, split into values on newlines.
                result.Add(item.SplitValues());
            }

            return result;
        }

        public static int DCount(this List<string[]> data, int am = 0, int vm = 0)
        {
            am = am - 1;
            vm = vm - 1;
            int returnResult;

            if (am >= 0)
            {
                // Check required value
                if (vm < 0)
                {
                    try
                    {
                        returnResult = data[am].Count();
                    }
                    catch
                    {
                        returnResult = 0;
                    }
                }
                else
                {
                    try
                    {
                        // An empty value still counts as one sub-value, because splitting an empty
                        // string gives one entry.
                        returnResult = data[am][vm].SplitSubValues().Count();
                    }
                    catch
                    {
                        returnResult = 0;
                    }
                }
            }
            else
            {
                try
                {
                    returnResult = data.Count();
                }
                catch
                {
                    returnResult = 0;
                }
            }

            return returnResult;
        }
    }
}
