// Stand-in for UiPath's open database connection type (UiPath.Database): the code only names the
// type, as the type of ExecuteQuery.ExistingDbConnection, and always leaves that argument empty.
namespace UiPath.Database
{
    public class DatabaseConnection
    {
    }
}
