/*
 * Adds string helpers in the System namespace, so they are in scope wherever System is imported.
 * They cover parsing with silent defaults, casing changes, hex key encoding and splitting on the
 * record separator characters.
 */
namespace System
{
    public static partial class StringExtensions
    {
        public static bool IsNullOrEmpty(this string inputString)
        {
            return string.IsNullOrEmpty(inputString);
        }

        public static int ToInt(this string inputString)
        {
            int intOutputInt = 0;

            // Any unparsable input, including null, gives 0, the same as the text "0".
            if (int.TryParse(inputString, out intOutputInt))
            {
                return intOutputInt;
            }

            return 0;
        }

        public static DateTime ToDateTime(this string inputString)
        {
            DateTime dateTime = default(DateTime);
            // A failed parse leaves DateTime.MinValue.
            DateTime.TryParse(inputString, out dateTime);
            return dateTime;
        }

        public static string ToCamelCase(this string inputString)
        {
            if (inputString == null || inputString.Length < 2)
                return inputString;

            // An empty separator array splits on whitespace, and only the first word is
            // lowercased, so "Big RED car" becomes "bigREDCar".
            var words = inputString.Split(
                new char[] { },
                StringSplitOptions.RemoveEmptyEntries);

            var result = words[0].ToLower();
            for (int i = 1; i < words.Length; i++)
            {
                result +=
                    words[i].Substring(0, 1).ToUpper() +
                    words[i].Substring(1);
            }

            return result;
        }

        public static string ToLowerCaseFirstLetter(this string inputString)
        {
            if (!string.IsNullOrEmpty(inputString))
            {
                inputString = char.ToLower(inputString[0]) + inputString.Substring(1);
            }

            return inputString;
        }

        public static string ToApiKey(this string serverAddress)
        {
            string text = "";
            for (int i = 0; i < serverAddress.Length; i++)
            {
                int value = Convert.ToInt32(serverAddress[i]);
                text = text + $"{value:X}";
            }

            // Uses the same hex encoding as ApiKeyService.GetApiKey with its own prefix: "ab"
            // becomes the prefix plus "6162".
            return "junk_" + text;
        }

        public static string[] SplitAttributes(this string input)
        {
            // "\r\n" is listed first, so it is taken as one separator; a lone "\n" is not split
            // here, because it marks values.
            return input.Split(new[] { "\r\n", "\r" }, StringSplitOptions.None);
        }

        public static string[] SplitValues(this string input)
        {
            return input.Split(new[] { "\n" }, StringSplitOptions.None);
        }

        public static string[] SplitSubValues(this string input)
        {
            return input.Split(new[] { "\t" }, StringSplitOptions.None);
        }

        public static bool CheckBoolean(this string input)
        {
            // Only exactly "1" is true; "true", " 1" and null are false.
            return input == "1" ? true : false;
        }
    }
}
