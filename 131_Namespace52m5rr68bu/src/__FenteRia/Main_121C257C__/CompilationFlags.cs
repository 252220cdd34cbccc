/*
 * Exposes one compile-time flag as a Visual Basic module member.
 */
namespace __FenteRia.Main_121C257C__ {
    using Microsoft.VisualBasic.CompilerServices;
    
    
    [StandardModuleAttribute()]
    public sealed class CompilationFlags {
        
        /// <summary>
        /// As a const, callers embed this value when compiled.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
