/*
 * Holds one constant boolean switch, set to true.
 */
namespace __LanvaZo.Main_E85EC1BE__
{
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    public sealed class CompilationFlags
    {

        /// <summary>
        /// Being const, its value is copied into callers when they compile.
        /// </summary>
        public const global::System.Boolean EnableCurrentDirectoryWrapper = true;
    }
}
