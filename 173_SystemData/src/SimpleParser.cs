using System.Runtime.CompilerServices;
using System.Text;

#nullable enable
namespace System.Data
{
    /// <summary>
    /// In some platforms, String.Format() is not available.
    /// Such as in the old versions of Javascript engines.
    /// 
    /// This class provides a simple implementation of String.Format() with `{d}` placeholders.
    /// `d` is a number starting from 0.
    /// 
    /// Usage:
    /// ```
    /// var result = StringFormat("Hello, {0}!", new object[] { "World" });
    /// // result == "Hello, World!"
    /// ```
    /// </summary>
    internal static class SimpleParser
    {
        /// <summary>
        /// A placeholder is '{', then digits or whitespace, then '}'. Anything else, including an
        /// unclosed brace, is copied unchanged; "{{" is not an escape.
        /// </summary>
        public static string? StringFormat(string? s, Func<int, string>? callback)
        {
            if (s is null) return default;

            // source pointer
            int sp = 0;
            // Doubling the length is only a starting capacity; the builder still grows if
            // replacements are longer.
            StringBuilder sb = new StringBuilder(s.Length * 2);

            while (sp < s.Length)
            {
                // The next character is checked first, so "{}" and "{x}" are never treated as
                // placeholders.
                if (s[sp] == '{' && sp + 1 < s.Length && IsPlaceHolder(s[sp + 1]))
                {
                    int ep = sp + 1;
                    while (ep < s.Length && IsPlaceHolder(s[ep])) ep++;
                    if (ep < s.Length && s[ep] == '}')
                    {
                        // placeholder candidate found
                        string raw = s.Substring(sp + 1, ep - sp - 1);

                        // A candidate made only of whitespace, such as "{ }", fails to parse and
                        // is written back as it was.
                        if (int.TryParse(raw.Trim(), out int index))
                        {
                            // placeholder found
                            string replaceTo = callback!.Invoke(index);
                            sb.Append(replaceTo);
                        }     
                        else
                        {
                            sb.Append('{');
                            sb.Append(raw);
                            sb.Append('}');
                        }        

                        // skip the placeholder
                        sp = ep + 1;

                        continue;
                    }
                }

                // else, just append the character
                sb.Append(s[sp]);
                sp++;
            }

            return sb.ToString();
        }

        /// <summary>
        /// Whitespace is allowed inside braces so that "{ 0 }" still counts as placeholder 0.
        /// </summary>
        private static bool IsPlaceHolder(char c) => char.IsDigit(c) || char.IsWhiteSpace(c);

        /// <summary>
        /// A null array, an index out of range or a null argument all become "(null)"; for example
        /// "{2}" with two args gives "(null)".
        /// </summary>
        public static string? StringFormat(string? format, object?[]? args) 
        {
            return StringFormat(format, (idx) =>
            {
                if (args == null) return "(null)";
                if (idx < 0 || idx >= args.Length) return "(null)";
                return args[idx]?.ToString() ?? "(null)";
            });
        }
    }
}
