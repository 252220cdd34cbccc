/*
 * Holds one boolean constant, fixed at true, in a Visual Basic style module.
 */
using Microsoft.VisualBasic.CompilerServices;
using UiPath.Excel;
using UiPath.Excel.Activities;

namespace __DorsaTia.Main_9BFA5F67__
{
    [StandardModule]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Being const, the value is copied into callers at compile time, so changing it needs
        /// recompiling them.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
