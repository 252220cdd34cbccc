// Stand-in for UiPath's GetPassword activity (UiPath.Core.Activities). The protected password the
// workflow holds is Windows data-protection (DPAPI) data, which is not decoded here: the password is
// asked for on the console instead.
using System;
using System.Activities;

namespace UiPath.Core.Activities
{
    /// <summary>Prints "<DisplayName> (mot de passe) :" and reads the password from standard input.</summary>
    public class GetPassword : CodeActivity
    {
        public string ProtectedPassword { get; set; }

        public OutArgument<string> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            Console.WriteLine($"{DisplayName} (mot de passe) :");
            Result?.Set(context, Console.ReadLine() ?? throw new InvalidOperationException($"{DisplayName} : no password was given."));
        }
    }
}
