// The project's global constants module, which the Main imports as GlobalConstantsNamespace
// (global::Constants). ElnoZa declares no global constant, so it is empty.
public static partial class Constants
{
}
