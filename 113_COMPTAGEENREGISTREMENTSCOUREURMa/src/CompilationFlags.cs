/*
 * Holds one compile-time boolean flag, fixed to true, in a module.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace __COMPTAGE_ENREGISTREMENTS_COUREUR.Main_D05A8674__
{
    [StandardModule]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Callers compile this constant in, so changing it means rebuilding them.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
