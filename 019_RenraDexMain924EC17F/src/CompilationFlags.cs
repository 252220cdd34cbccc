#pragma warning disable 1591

namespace __RenraDex.Main_924EC17F__
{
    /// <summary>
    /// Provides project-level compilation flags for generated code.
    /// </summary>
    public static class CompilationFlags
    {
        /// <summary>
        /// Being const, this value is compiled into each caller, so changing it needs a full
        /// rebuild.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}

#pragma warning restore 1591
