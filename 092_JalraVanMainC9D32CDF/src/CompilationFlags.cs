/*
 * Supplies one boolean compile-time constant, currently true.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace __JalraVan.Main_C9D32CDF__ {
    [StandardModule]
    public sealed class CompilationFlags {
        /// <summary>
        /// Const values are inlined into callers, so changes need their recompilation.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
