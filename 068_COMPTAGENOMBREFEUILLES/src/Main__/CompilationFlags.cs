/*
 * Holds a single compile-time boolean flag, set to true, in a static-style module class.
 */
namespace __COMPTAGE_NOMBRE_FEUILLES.Main__;
 
#pragma warning disable
[global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
public sealed class CompilationFlags
{
    /// <summary>
    /// Being const, this value is copied into calling code when that code compiles.
    /// </summary>
    public const bool EnableCurrentDirectoryWrapper = true;
}
