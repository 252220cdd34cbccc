// The project's global variables module, which the Main imports as GlobalVariablesNamespace
// (global::Variables). ElnoZa declares no global variable, so it is empty.
public static partial class Variables
{
}
