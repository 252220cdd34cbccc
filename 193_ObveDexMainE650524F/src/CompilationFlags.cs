/*
 * Declares one public compile-time boolean switch, currently set to true.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace __ObveDex.Main_E650524F__
{
	[StandardModule]
	public sealed class CompilationFlags
	{
		/// <summary>
		/// As a const, its value is compiled into each referencing expression.
		/// </summary>
		public const bool EnableCurrentDirectoryWrapper = true;
	}
}
