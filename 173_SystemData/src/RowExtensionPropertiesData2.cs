/*
 * Per-row storage object, with no members, that DataRow2 and its dictionary views share.
 */
#nullable enable
namespace System.Data
{
    internal sealed class RowExtensionPropertiesData2
    {
    }
}
