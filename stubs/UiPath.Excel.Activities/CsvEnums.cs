// Stand-in for the delimiter enums of UiPath's CSV activities (UiPath.CSV, UiPath.CSV.Activities):
// the code names Comma, Semicolon and SemicolonDelimited, the last two both meaning ';'.
namespace UiPath.CSV
{
    public enum DelimitatorOptions
    {
        Comma,
        Semicolon,
        SemicolonDelimited = Semicolon,
    }
}

namespace UiPath.CSV.Activities
{
    /// <summary>The delimiter as the designer shows it; the stand-in reads Delimitator.</summary>
    public enum DelimiterOptions
    {
        Comma,
        Semicolon,
        SemicolonDelimited = Semicolon,
    }
}
