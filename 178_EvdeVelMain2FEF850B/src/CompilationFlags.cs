/*
 * Declares a single compile-time boolean constant, set to true.
 */
namespace __EvdeVel.Main_2FEF850B__ {
    [Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute]
    public sealed class CompilationFlags {
        /// <summary>
        /// As a const, callers embed this value when they are compiled, so changing it requires
        /// rebuilding them.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
