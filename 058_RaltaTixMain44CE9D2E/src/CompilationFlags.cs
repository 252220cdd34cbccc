/*
 * Holds one compile-time switch, set to true.
 */
namespace __RaltaTix.Main_44CE9D2E__
{
    [Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Callers compile this const value in, so rebuild them after changing it.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
