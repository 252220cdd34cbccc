/*
 * Holds one compile-time boolean constant, set to true, used as a build switch.
 */
namespace __QuateRel.Main_5F28FB4B__
{
    [Microsoft.VisualBasic.CompilerServices.StandardModule]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Being const, this value is compiled into every referencing assembly.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
