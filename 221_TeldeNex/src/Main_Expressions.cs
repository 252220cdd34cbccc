#pragma warning disable

namespace Namespace_ex6cp55bxb
{
    /// <summary>
    /// Compiled expressions of TeldeNex's Main: matches each VB expression text (with its type and direction)
    /// to an id from 0 to 14 and evaluates it on the workflow's variables. Variable slots are dataTablePersonnes 0,
    /// nomPersonne 1, prenomPersonne 2, prenomPersonneBDD 3 and numeroEnregistrement 4.
    /// </summary>
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot { private System.Activities.Activity rootActivity; private object dataContextActivities; private bool forImplementation;

        public Main_Expressions(System.Activities.Activity rootActivity) { forImplementation = true; if ((rootActivity == null)) { throw new System.ArgumentNullException("rootActivity"); }; this.rootActivity = rootActivity; }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public string GetLanguage()
        {
            return "VB";
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            if ((dataContextActivities == null))
            {
                dataContextActivities = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr3Get, typedDataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr8Get, typedDataContext.ValueType___Expr8Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<int>(typedDataContext.ValueType___Expr9Get, typedDataContext.ValueType___Expr9Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr13Get();
            }
            if ((expressionId == 14))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr14Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            if ((expressionId == 0))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set);
            }
            if ((expressionId == 1))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set);
            }
            if ((expressionId == 3))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr3Get, typedDataContext.ValueType___Expr3Set);
            }
            if ((expressionId == 4))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr8Get, typedDataContext.ValueType___Expr8Set);
            }
            if ((expressionId == 9))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<int>(typedDataContext.ValueType___Expr9Get, typedDataContext.ValueType___Expr9Set);
            }
            if ((expressionId == 10))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr13Get();
            }
            if ((expressionId == 14))
            {
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr14Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((((isReference == true) && (type == typeof(System.Data.DataTable))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "dataTablePersonnes", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 0;
                return true;
            }
            if (((((isReference == false) && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Nombre d\'enregistrements : \" + dataTablePersonnes.Rows.Count.ToString", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 1;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nomPersonne", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 2;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "prenomPersonne", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 3;
                return true;
            }
            if (((((isReference == false) && (type == typeof(System.Data.DataTable))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "dataTablePersonnes", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 4;
                return true;
            }
            if (((((isReference == false) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nomPersonne", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 5;
                return true;
            }
            if (((((isReference == false) && (type == typeof(System.Nullable<int>))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "1", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 6;
                return true;
            }
            if (((((isReference == false) && (type == typeof(System.Nullable<int>))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "2", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 7;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "prenomPersonneBDD", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 8;
                return true;
            }
            if (((((isReference == true) && (type == typeof(int))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 9;
                return true;
            }
            if (((((isReference == false) && (type == typeof(bool))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement <> -1", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 10;
                return true;
            }
            if (((((isReference == false) && (type == typeof(bool))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "prenomPersonne = prenomPersonneBDD", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 11;
                return true;
            }
            if (((((isReference == false) && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Enregistrement trouvé : \" + prenomPersonne + \" \" + nomPersonne", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 12;
                return true;
            }
            if (((((isReference == false) && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Prénom différent en base : \" + prenomPersonneBDD", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 13;
                return true;
            }
            if (((((isReference == false) && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Enregistrement inexistant\"", false) == 0)) 
                        && global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 14;
                return true;
            }
            expressionId = -1;
            return false;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Collections.Generic.IList<string> GetRequiredLocations(int expressionId)
        {
            System.Collections.Generic.IList<string> expressionRequiredLocations = new System.Collections.Generic.List<string>();
            return expressionRequiredLocations;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences)
        {
            if ((expressionId == 0))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree();
            }
            if ((expressionId == 3))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr3GetTree();
            }
            if ((expressionId == 4))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree();
            }
            if ((expressionId == 5))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree();
            }
            if ((expressionId == 7))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr7GetTree();
            }
            if ((expressionId == 8))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr8GetTree();
            }
            if ((expressionId == 9))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr9GetTree();
            }
            if ((expressionId == 10))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree();
            }
            if ((expressionId == 11))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr11GetTree();
            }
            if ((expressionId == 12))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree();
            }
            if ((expressionId == 13))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree();
            }
            if ((expressionId == 14))
            {
                return (new global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr14GetTree();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0 : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0_ForReadOnly : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1 : global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0;
                return global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0;
                return global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2 : global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int numeroEnregistrement;

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected System.Data.DataTable dataTablePersonnes
            {
                get
                {
                    return ((System.Data.DataTable)(this.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected string nomPersonne
            {
                get
                {
                    return ((string)(this.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            protected string prenomPersonne
            {
                get
                {
                    return ((string)(this.GetVariableValue((2 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((2 + this.locationsOffset), value);
                }
            }

            protected string prenomPersonneBDD
            {
                get
                {
                    return ((string)(this.GetVariableValue((3 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((3 + this.locationsOffset), value);
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> lambda = () => this.dataTablePersonnes;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Data.DataTable __Expr0Get()
            {
                return this.dataTablePersonnes;
            }

            public System.Data.DataTable ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(System.Data.DataTable value)
            {
                this.dataTablePersonnes = value;
            }

            public void ValueType___Expr0Set(System.Data.DataTable value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> lambda = () => this.nomPersonne;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr2Get()
            {
                return this.nomPersonne;
            }

            public string ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(string value)
            {
                this.nomPersonne = value;
            }

            public void ValueType___Expr2Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> lambda = () => this.prenomPersonne;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr3Get()
            {
                return this.prenomPersonne;
            }

            public string ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr3Set(string value)
            {
                this.prenomPersonne = value;
            }

            public void ValueType___Expr3Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr3Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> lambda = () => this.prenomPersonneBDD;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr8Get()
            {
                return this.prenomPersonneBDD;
            }

            public string ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr8Set(string value)
            {
                this.prenomPersonneBDD = value;
            }

            public void ValueType___Expr8Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr8Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> lambda = () => this.numeroEnregistrement;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr9Get()
            {
                return this.numeroEnregistrement;
            }

            public int ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr9Set(int value)
            {
                this.numeroEnregistrement = value;
            }

            public void ValueType___Expr9Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr9Set(value);
                this.SetValueTypeValues();
            }

            protected override void GetValueTypeValues()
            {
                this.numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((4 + this.locationsOffset)));
                base.GetValueTypeValues();
            }

            protected override void SetValueTypeValues()
            {
                this.SetVariableValue((4 + this.locationsOffset), this.numeroEnregistrement);
                base.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 5);
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "nomPersonne", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "prenomPersonne", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "prenomPersonneBDD", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(int))))
                {
                    return false;
                }
                return global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int numeroEnregistrement;

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected System.Data.DataTable dataTablePersonnes
            {
                get
                {
                    return ((System.Data.DataTable)(this.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected string nomPersonne
            {
                get
                {
                    return ((string)(this.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            protected string prenomPersonne
            {
                get
                {
                    return ((string)(this.GetVariableValue((2 + this.locationsOffset))));
                }
            }

            protected string prenomPersonneBDD
            {
                get
                {
                    return ((string)(this.GetVariableValue((3 + this.locationsOffset))));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> lambda = () => ("Nombre d'enregistrements : " + this.dataTablePersonnes.Rows.Count.ToString());
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr1Get()
            {
                return ("Nombre d'enregistrements : " + this.dataTablePersonnes.Rows.Count.ToString());
            }

            public object ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> lambda = () => this.dataTablePersonnes;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Data.DataTable __Expr4Get()
            {
                return this.dataTablePersonnes;
            }

            public System.Data.DataTable ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> lambda = () => this.nomPersonne;
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr5Get()
            {
                return this.nomPersonne;
            }

            public string ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Nullable<int>>> lambda = () => ((System.Nullable<int>)(1));
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Nullable<int> __Expr6Get()
            {
                return ((System.Nullable<int>)(1));
            }

            public System.Nullable<int> ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Nullable<int>>> lambda = () => ((System.Nullable<int>)(2));
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Nullable<int> __Expr7Get()
            {
                return ((System.Nullable<int>)(2));
            }

            public System.Nullable<int> ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<bool>> lambda = () => (this.numeroEnregistrement != -1);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public bool __Expr10Get()
            {
                return (this.numeroEnregistrement != -1);
            }

            public bool ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            internal System.Linq.Expressions.Expression __Expr11GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<bool>> lambda = () => (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(this.prenomPersonne, this.prenomPersonneBDD, false) == 0);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public bool __Expr11Get()
            {
                // VB string equality: binary compare, Nothing equal to an empty string.
                return (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(this.prenomPersonne, this.prenomPersonneBDD, false) == 0);
            }

            public bool ValueType___Expr11Get()
            {
                this.GetValueTypeValues();
                return this.__Expr11Get();
            }

            internal System.Linq.Expressions.Expression __Expr12GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> lambda = () => ("Enregistrement trouvé : " + this.prenomPersonne + " " + this.nomPersonne);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr12Get()
            {
                return ("Enregistrement trouvé : " + this.prenomPersonne + " " + this.nomPersonne);
            }

            public object ValueType___Expr12Get()
            {
                this.GetValueTypeValues();
                return this.__Expr12Get();
            }

            internal System.Linq.Expressions.Expression __Expr13GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> lambda = () => ("Prénom différent en base : " + this.prenomPersonneBDD);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr13Get()
            {
                return ("Prénom différent en base : " + this.prenomPersonneBDD);
            }

            public object ValueType___Expr13Get()
            {
                this.GetValueTypeValues();
                return this.__Expr13Get();
            }

            internal System.Linq.Expressions.Expression __Expr14GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> lambda = () => "Enregistrement inexistant";
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr14Get()
            {
                return "Enregistrement inexistant";
            }

            public object ValueType___Expr14Get()
            {
                this.GetValueTypeValues();
                return this.__Expr14Get();
            }

            protected override void GetValueTypeValues()
            {
                this.numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((4 + this.locationsOffset)));
                base.GetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 5);
                }
                global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "nomPersonne", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "prenomPersonne", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "prenomPersonneBDD", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(int))))
                {
                    return false;
                }
                return global::Namespace_ex6cp55bxb.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

    }
}
