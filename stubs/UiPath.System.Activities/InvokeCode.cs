// Stand-in for UiPath's InvokeCode activity (UiPath.Core.Activities) and its language enum: the
// Visual Basic code is compiled at run time with the Roslyn compiler (Microsoft.CodeAnalysis.VisualBasic).
using System;
using System.Activities;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;
using Microsoft.CodeAnalysis;
using Microsoft.CodeAnalysis.VisualBasic;

namespace UiPath.Core.Activities
{
    public enum NetLanguage
    {
        /// <summary>
        /// Only VBNet exists in this stub; UiPath's NetLanguage also offers CSharp.
        /// </summary>
        VBNet,
    }

    /// <summary>Runs its code as the body of a Sub whose parameters are its arguments, by name: an In
    /// argument is passed by value, an Out or InOut one by reference and written back when the code
    /// ends. Option Strict is off, as in the workflows' own Visual Basic.</summary>
    public class InvokeCode : CodeActivity
    {
        private const string ModuleName = "InvokedCode";

        private const string MethodName = "Run";

        // The imports the workflows list for their Visual Basic that the framework serves.
        private static readonly string[] Imports =
        {
            "Microsoft.VisualBasic", "System", "System.Collections", "System.Collections.Generic", "System.Data",
            "System.Diagnostics", "System.IO", "System.Linq", "System.Xml", "System.Xml.Linq",
        };

        private static readonly ConcurrentDictionary<string, MethodInfo> Compiled = new ConcurrentDictionary<string, MethodInfo>();

        public string Code { get; set; }

        public Dictionary<string, Argument> Arguments { get; set; } = new Dictionary<string, Argument>();

        public NetLanguage Language { get; set; }

        /// <summary>
        /// ContinueOnError is never read in this stub, so an error in the code always propagates,
        /// whereas UiPath's activity swallows it when ContinueOnError is true.
        /// </summary>
        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var arguments = (Arguments ?? new Dictionary<string, Argument>()).ToList();
            var values = arguments.Select(a => a.Value.Direction == ArgumentDirection.Out
                ? (a.Value.ArgumentType.IsValueType ? Activator.CreateInstance(a.Value.ArgumentType) : null)
                : a.Value.Get(context)).ToArray();
            var method = Compiled.GetOrAdd(Source(arguments), Compile);
            try
            {
                method.Invoke(null, values);
            }
            catch (TargetInvocationException exception) when (exception.InnerException != null)
            {
                ExceptionDispatchInfo.Capture(exception.InnerException).Throw();
            }
            for (var i = 0; i < arguments.Count; i++)
                if (arguments[i].Value.Direction != ArgumentDirection.In)
                    arguments[i].Value.Set(context, values[i]);
        }

        private string Source(List<KeyValuePair<string, Argument>> arguments)
        {
            var parameters = arguments.Select(a =>
                $"{(a.Value.Direction == ArgumentDirection.In ? "ByVal" : "ByRef")} {a.Key} As {VisualBasicName(a.Value.ArgumentType)}");
            return string.Concat(Imports.Select(i => $"Imports {i}\n"))
                + $"Public Module {ModuleName}\nPublic Sub {MethodName}({string.Join(", ", parameters)})\n"
                + Code + "\nEnd Sub\nEnd Module\n";
        }

        private static MethodInfo Compile(string source)
        {
            var frameworkFolder = Path.GetDirectoryName(typeof(object).Assembly.Location);
            // Only assemblies from the runtime's own folder are referenced, so code that uses
            // types from other packages fails to compile here, while UiPath compiles against the
            // project's references.
            var references = ((string)AppContext.GetData("TRUSTED_PLATFORM_ASSEMBLIES")).Split(Path.PathSeparator)
                .Where(path => Path.GetDirectoryName(path) == frameworkFolder)
                .Select(path => MetadataReference.CreateFromFile(path));
            var compilation = VisualBasicCompilation.Create("InvokedCode_" + Guid.NewGuid().ToString("N"),
                new[] { VisualBasicSyntaxTree.ParseText(source) }, references,
                new VisualBasicCompilationOptions(OutputKind.DynamicallyLinkedLibrary, optionStrict: OptionStrict.Off,
                    optionInfer: true, optionExplicit: true));
            using var image = new MemoryStream();
            var result = compilation.Emit(image);
            if (!result.Success)
                throw new InvalidOperationException("InvokeCode : le code ne compile pas : "
                    + string.Join(Environment.NewLine, result.Diagnostics.Where(d => d.Severity == DiagnosticSeverity.Error)));
            return Assembly.Load(image.ToArray()).GetType(ModuleName).GetMethod(MethodName);
        }

        private static string VisualBasicName(Type type)
        {
            if (type.IsArray)
                return VisualBasicName(type.GetElementType()) + "(" + new string(',', type.GetArrayRank() - 1) + ")";
            if (!type.IsGenericType)
                return "Global." + type.FullName.Replace('+', '.');
            var name = type.GetGenericTypeDefinition().FullName;
            return "Global." + name.Substring(0, name.IndexOf('`')).Replace('+', '.')
                + "(Of " + string.Join(", ", type.GetGenericArguments().Select(VisualBasicName)) + ")";
        }
    }
}
