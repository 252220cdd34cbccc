/*
 * Holds one compile-time constant switch, fixed to true.
 */
namespace __MongoDB_02.Main_90094BCA__
{
    [Microsoft.VisualBasic.CompilerServices.StandardModule]
    sealed public class CompilationFlags
    {
        /// <summary>
        /// Being const, its value is inlined into callers when they compile.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
