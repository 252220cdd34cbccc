/*
 * Holds one compile-time constant flag, set to true, in a standard module.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace __GarmeTo.Main_78EE7CDE__;

[StandardModule]
public sealed class CompilationFlags
{
	/// <summary>
	/// As a const, its value is copied into each referencing assembly at compile time.
	/// </summary>
	public const bool EnableCurrentDirectoryWrapper = true;
}
