/// <summary>
/// Returns, as constant JSON strings, a description of the four data classes declared below and the
/// settings that name their assembly and namespace. GetBundleJson lists each type with its
/// properties, each property's type, and each attribute with its constructor and named arguments. A
/// property whose type is another listed type points to it by DefinitionName instead of by a CLR
/// name. The namespace in GetCompilerOptionsJson is the same as the namespace the classes live in.
/// Neither method keeps state, so they can be called in any order and any number of times.
/// </summary>
internal static class CompilerConfiguration
{
    /// <summary>
    /// The returned text describes the classes below property for property, so a property added,
    /// renamed or retyped in a class leaves this description out of step until it is edited to
    /// match.
    /// </summary>
    public static string GetBundleJson()
    {
        // Attribute argument values are stored as C# literal text, not as JSON values: the Display
        // name of role appears as "\"role\"" with its own quotes, and the Order of model as "1"
        // with ClrType System.Int32. Nullable types are spelled as System.Nullable`1[[System.Int32
        // ...]]. The choices property of the root type also carries IsCollection true and a List`1
        // generic type, which matches its List<choices> declaration.
        return "{\"Types\":{\"message\":{\"Name\":\"message\",\"Properties\":[{\"Name\":\"role\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"role\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"content\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"content\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}}],\"Values\":[],\"BaseType\":null},\"choices\":{\"Name\":\"choices\",\"Properties\":[{\"Name\":\"message\",\"Type\":{\"DefinitionName\":\"message\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"message\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"index\",\"Type\":{\"ClrType\":\"System.Nullable`1[[System.Int32, System.Private.CoreLib]], System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"index\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"finish_reason\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"finish_reason\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}}],\"Values\":[],\"BaseType\":null},\"usage\":{\"Name\":\"usage\",\"Properties\":[{\"Name\":\"total_tokens\",\"Type\":{\"ClrType\":\"System.Nullable`1[[System.Int32, System.Private.CoreLib]], System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"total_tokens\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"prompt_tokens\",\"Type\":{\"ClrType\":\"System.Nullable`1[[System.Int32, System.Private.CoreLib]], System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"prompt_tokens\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"completion_tokens\",\"Type\":{\"ClrType\":\"System.Nullable`1[[System.Int64, System.Private.CoreLib]], System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"completion_tokens\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}}],\"Values\":[],\"BaseType\":null},\"v2_sub_chat_sub_completion_Create\":{\"Name\":\"v2_sub_chat_sub_completion_Create\",\"Properties\":[{\"Name\":\"choices\",\"Type\":{\"DefinitionName\":\"choices\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"choices\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]},\"IsCollection\":true,\"CollectionGenericType\":{\"ClrType\":\"System.Collections.Generic.List`1, System.Private.CoreLib\"}},{\"Name\":\"usage\",\"Type\":{\"DefinitionName\":\"usage\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"usage\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"created\",\"Type\":{\"ClrType\":\"System.Nullable`1[[System.Int64, System.Private.CoreLib]], System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"created\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"model\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.CategoryAttribute, System.ComponentModel.Primitives\"},\"ConstructorArguments\":[{\"Value\":\"\\\"Simplified\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}],\"NamedArguments\":[]},{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Order\",\"Value\":{\"Value\":\"1\",\"Type\":{\"ClrType\":\"System.Int32, System.Private.CoreLib\"}}},{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"model\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"id\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"id\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"_object\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"Newtonsoft.Json.JsonPropertyAttribute, Newtonsoft.Json\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"PropertyName\",\"Value\":{\"Value\":\"\\\"object\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]},{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"object\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}},{\"Name\":\"text\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"},\"Attributes\":{\"Values\":[{\"Type\":{\"ClrType\":\"System.ComponentModel.CategoryAttribute, System.ComponentModel.Primitives\"},\"ConstructorArguments\":[{\"Value\":\"\\\"Simplified\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}],\"NamedArguments\":[]},{\"Type\":{\"ClrType\":\"System.ComponentModel.DataAnnotations.DisplayAttribute, System.ComponentModel.Annotations\"},\"ConstructorArguments\":[],\"NamedArguments\":[{\"Name\":\"Order\",\"Value\":{\"Value\":\"15\",\"Type\":{\"ClrType\":\"System.Int32, System.Private.CoreLib\"}}},{\"Name\":\"Name\",\"Value\":{\"Value\":\"\\\"text\\\"\",\"Type\":{\"ClrType\":\"System.String, System.Private.CoreLib\"}}}]}]}}],\"Values\":[],\"BaseType\":null}},\"Metadata\":{},\"Version\":1}";
    }

    /// <summary>
    /// Only the AssemblyName and Namespace fields carry names; the other fields are passed back
    /// unchanged as part of the constant string.
    /// </summary>
    public static string GetCompilerOptionsJson()
    {
        // The Namespace value here must equal the namespace declared below, or the two would name
        // different places for the same classes.
        return "{\"Version\":1,\"AssemblyName\":\"C0A7AD062D7_v2_sub_c.gqfct2vjr1B1IZqez3aOmB33\",\"Namespace\":\"UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle\",\"OriginalHash\":null,\"MetadataHash\":\"I823cPZxPJsrbrtmkZO5Yv+A3+4vC61y+jOaWgeoZEHKT6IXGFH4ij3ZSI+BCn0Q5u0MlxWaFKzkhAuEqXGKRA==\"}";
    }
}
namespace UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle
{
    /// <summary>
    /// Holds one message as two strings, role and content, with nothing checked or parsed. The
    /// bundle JSON lists both as System.String with a Display name equal to the property name.
    /// </summary>
    public class message
    {
        /// <summary>
        /// Both properties are plain strings, so a missing value leaves them null rather than
        /// empty.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "role")]
        public string role
        {
            get;
            set;
        }

        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "content")]
        public string content
        {
            get;
            set;
        }
    }
    /// <summary>
    /// One element of the root type's choices list, which pairs a nested message with its index and
    /// finish_reason.
    /// </summary>
    public class choices
    {
        /// <summary>
        /// Typed as the message class rather than a string; the bundle JSON records this with a
        /// DefinitionName link instead of a ClrType.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "message")]
        public message message
        {
            get;
            set;
        }

        /// <summary>
        /// Nullable so that an absent index stays null instead of defaulting to 0, which would
        /// otherwise be indistinguishable from a real first index.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "index")]
        public int? index
        {
            get;
            set;
        }

        /// <summary>
        /// Kept as free text; no set of allowed values is enforced here.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "finish_reason")]
        public string finish_reason
        {
            get;
            set;
        }
    }
    /// <summary>
    /// Three token counts, all nullable, so any count that is missing stays null instead of reading
    /// as zero.
    /// </summary>
    public class usage
    {
        /// <summary>
        /// int? caps the value at 2,147,483,647, the same as prompt_tokens.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "total_tokens")]
        public int? total_tokens
        {
            get;
            set;
        }

        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "prompt_tokens")]
        public int? prompt_tokens
        {
            get;
            set;
        }

        /// <summary>
        /// Unlike the two counts above, this one is long?, matching System.Int64 in the bundle
        /// JSON, so it holds values past the int range.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "completion_tokens")]
        public long? completion_tokens
        {
            get;
            set;
        }
    }
    /// <summary>
    /// Root shape that ties the other three classes together: a list of choices, one usage object,
    /// and scalar fields for created, model, id, object and text.
    /// </summary>
    public class v2_sub_chat_sub_completion_Create
    {
        /// <summary>
        /// A List rather than an array, matching the List`1 collection type recorded in the bundle
        /// JSON; it is null until assigned.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "choices")]
        public System.Collections.Generic.List<choices> choices
        {
            get;
            set;
        }

        /// <summary>
        /// Single nested object, not a collection, unlike choices above.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "usage")]
        public usage usage
        {
            get;
            set;
        }

        /// <summary>
        /// Declared as long? so the value can exceed the int range; it is null when absent.
        /// </summary>
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "created")]
        public long? created
        {
            get;
            set;
        }

        /// <summary>
        /// Category "Simplified" is given only to model and text. Their Display Order values of 1
        /// and 15 put model ahead of text wherever properties are sorted by Order, and properties
        /// without an Order have no set position.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Simplified")]
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 1, Name = "model")]
        public string model
        {
            get;
            set;
        }

        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "id")]
        public string id
        {
            get;
            set;
        }

        /// <summary>
        /// The C# property cannot be named object because that is a keyword, so it is called
        /// _object. JsonProperty makes Newtonsoft.Json read and write it under the key "object",
        /// and the Display name shows the same word.
        /// </summary>
        [Newtonsoft.Json.JsonPropertyAttribute(PropertyName = "object")]
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "object")]
        public string _object
        {
            get;
            set;
        }

        /// <summary>
        /// Shares the "Simplified" category with model; its Order of 15 leaves room for other
        /// ordered properties between the two.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Simplified")]
        [System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 15, Name = "text")]
        public string text
        {
            get;
            set;
        }
    }
}
