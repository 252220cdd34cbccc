/*
 * Supplies small helpers around System.Data tables: a string key/value attribute, a typed
 * read-only list view over a DataTable's rows, and a placeholder formatter. DataRowCollection4
 * keeps no rows of its own, and each member besides the constructor reads or changes the wrapped
 * table's Rows collection, casting or filtering to DataRow4. SimpleParser scans a format string
 * once, filling each numeric placeholder through a callback and copying all other text as it
 * stands.
 */
#pragma warning disable CS1591 // Missing XML comment for publicly visible type or member

using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Text;

// ReSharper disable once CheckNamespace
namespace System.Data
{
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Browsable(false)]
    [AttributeUsage(AttributeTargets.All, AllowMultiple = true)]
    class KeyValueAttribute : Attribute
    {
        public string Key { get; }
        public string Value { get; }

        public KeyValueAttribute(string key, string value)
        {
            Key = key;
            Value = value;
        }
    }

    sealed class RowExtensionPropertiesData4
    {
    }

    /// <summary>
    /// This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree
    /// </summary>
    [Description("This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree")]
    sealed class NestedDataRow4
    {
    }

    public sealed class DataRowCollection4 : IReadOnlyList<DataRow4>
    {
        DataTable _table;
        public DataRowCollection4(DataTable table) => _table = table;

        /// <summary>
        /// The cast throws InvalidCastException when the row at that index is not a DataRow4.
        /// </summary>
        public DataRow4 this[int index] => (DataRow4)_table.Rows[index];

        public int Count => _table.Rows.Count;

        public void Add(DataRow4 row) => _table.Rows.Add(row);

        /// <summary>
        /// OfType skips rows of other types, so enumeration can yield fewer items than Count
        /// reports.
        /// </summary>
        public IEnumerator<DataRow4> GetEnumerator() => _table.Rows.OfType<DataRow4>().GetEnumerator();

        public void Remove(DataRow4 row) => _table.Rows.Remove(row);

        public void RemoveAt(int index) => _table.Rows.RemoveAt(index);

        System.Collections.IEnumerator IEnumerable.GetEnumerator() => _table.Rows.OfType<DataRow4>().GetEnumerator();

        /// <summary>
        /// Hands back the table's own collection, so changes made through it show up in this view.
        /// </summary>
        public static implicit operator DataRowCollection(DataRowCollection4 source) => source._table.Rows;

        public DataRowCollection Raw => _table.Rows;
    }

    static class SimpleParser
    {
        /// <summary>
        /// Returns null for null input; placeholders may hold digits and whitespace, e.g. "a{ 1 }b"
        /// gives " 1 ", trimmed and parsed to 1, so callback(1) replaces the braces.
        /// </summary>
        public static string StringFormat(string s, Func<int, string> callback)
        {
            if (s == null)
                return null;

            var i = 0; var sb = new StringBuilder(s.Length * 2);
            while (i < s.Length)
            {
                if (s[i] != '{' && s[i] != '}') { sb.Append(s[i++]); continue; }

                // A placeholder needs at least one digit or space right after the '{'.
                if (s[i] == '{' && i + 1 < s.Length && IsPlaceHolder(s[i + 1]))
                {
                    var j = i + 1;
                    while (j < s.Length && IsPlaceHolder(s[j])) ++j;
                    // With no closing brace, control drops to the literal copy below and
                    // rescanning resumes at the next character.
                    if (j < s.Length && s[j] == '}')
                    {
                        var phStr = s.Substring(i + 1, j - i - 1);
                        // Text such as "{ }", or a number too large for int, fails to parse and is
                        // written back unchanged with its braces.
                        if (int.TryParse(phStr.Trim(), out var argIdx))
                            sb.Append(callback(argIdx));
                        else
                        {
                            sb.Append('{'); sb.Append(phStr); sb.Append('}');
                        }
                        i = j + 1;
                        continue;
                    }
                }

                // Lone braces are copied as they are; "{{" is not an escape, so both characters
                // stay.
                sb.Append(s[i]); ++i;
            }
            return sb.ToString();
        }

        private static bool IsPlaceHolder(char c) => char.IsDigit(c) || char.IsWhiteSpace(c);

        /// <summary>
        /// A null args array, an index outside it, or a null element each render as "(null)".
        /// </summary>
        public static string StringFormat(string format, object[] args) => StringFormat(format, argIdx =>
        {
            if (args == null)
                return "(null)";
            if (argIdx < 0 || argIdx >= args.Length)
                return "(null)";
            return args[argIdx]?.ToString() ?? "(null)";
        });
    }
}
