/*
 * Holds one compile-time boolean flag, set to true, in a module-style class.
 */
using System.Activities;
using System.Linq.Expressions;
using Microsoft.VisualBasic.CompilerServices;

namespace __ZalvoRo_MySQL_distant_Liste_de_voitures_V4.Main_4832EBF5__
{
    [StandardModule]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Const values are copied into callers at compile time, so changing this needs them
        /// rebuilt.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
