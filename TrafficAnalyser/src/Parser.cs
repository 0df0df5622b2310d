/*
 * Converts strings to primitive values without throwing, returning a fixed fallback when parsing
 * fails. The fallbacks are false for bool, 0 for byte and double, -1 for int, and a caller-chosen
 * default (0 if omitted) for uint. Each method wraps TryParse in a catch-all, so a fallback cannot
 * be told apart from a real parsed value equal to it.
 */
using System.Diagnostics.CodeAnalysis;

namespace TrafficAnalyser
{
    public static class Parser
    {
        [SuppressMessage("Microsoft.Design", "CA1031:DoNotCatchGeneralExceptionTypes")]
        public static bool StringToBool(string value)
        {
            bool result;

            try
            {
                // bool.TryParse ignores case and surrounding whitespace, so " TRUE " gives true,
                // while "1" or "yes" fail and give false.
                if (!bool.TryParse(value, out result))
                {
                    result = false;
                }
            }
            catch
            {
                result = false;
            }

            return result;
        }

        [SuppressMessage("Microsoft.Design", "CA1031:DoNotCatchGeneralExceptionTypes")]
        public static byte StringToByte(string value)
        {
            byte result;

            try
            {
                // Out-of-range input such as "256" or "-1" fails and returns 0.
                if (!byte.TryParse(value, out result))
                {
                    result = 0;
                }
            }
            catch
            {
                result = 0;
            }

            return result;
        }

        [SuppressMessage("Microsoft.Design", "CA1031:DoNotCatchGeneralExceptionTypes")]
        public static double StringToDouble(string value)
        {
            double result;

            try
            {
                // Parsing uses the current culture, so whether "1,5" reads as 1.5 depends on the
                // machine's settings.
                if (!double.TryParse(value, out result))
                {
                    result = 0;
                }
            }
            catch
            {
                result = 0;
            }

            return result;
        }

        [SuppressMessage("Microsoft.Design", "CA1031:DoNotCatchGeneralExceptionTypes")]
        public static int StringToInt(string value)
        {
            int result;

            try
            {
                // The -1 fallback collides with a genuine "-1", so callers cannot use it to detect
                // a failure when negative values are possible.
                if (!int.TryParse(value, out result))
                {
                    result = -1;
                }
            }
            catch
            {
                result = -1;
            }

            return result;
        }

        [SuppressMessage("Microsoft.Design", "CA1031:DoNotCatchGeneralExceptionTypes")]
        public static uint StringToUInt(string value, uint defaultValue = 0)
        {
            uint result;

            try
            {
                // Negative or non-numeric text returns the default: StringToUInt("-3", 7) gives 7.
                if (!uint.TryParse(value, out result))
                {
                    result = defaultValue;
                }
            }
            catch
            {
                result = defaultValue;
            }

            return result;
        }
    }
}
