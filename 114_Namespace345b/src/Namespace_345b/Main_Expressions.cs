#pragma warning disable

namespace Namespace_345b
{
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
                dataContextActivities = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.Int32>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr3Get();
            }
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr4Get, typedDataContext.ValueType___Expr4Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[2] == null)) {compiledDataContextCache[2] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)(compiledDataContextCache[2])).ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr9Get, typedDataContext.ValueType___Expr9Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr11Get, typedDataContext.ValueType___Expr11Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 12))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr13Get, typedDataContext.ValueType___Expr13Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 14))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr15Get, typedDataContext.ValueType___Expr15Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 16))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr16Get();
            }
            if ((expressionId == 17))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr17Get, typedDataContext.ValueType___Expr17Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 18))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr18Get();
            }
            if ((expressionId == 19))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr19Get, typedDataContext.ValueType___Expr19Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 20))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr20Get();
            }
            if ((expressionId == 21))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr21Get, typedDataContext.ValueType___Expr21Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 22))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[3] == null)) {compiledDataContextCache[3] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)(compiledDataContextCache[3])).ValueType___Expr22Get();
            }
            if ((expressionId == 23))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[4] == null)) {compiledDataContextCache[4] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)(compiledDataContextCache[4]));
                return typedDataContext.GetLocation<System.Int32>(typedDataContext.ValueType___Expr23Get, typedDataContext.ValueType___Expr23Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 24))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr24Get();
            }
            if ((expressionId == 25))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr25Get, typedDataContext.ValueType___Expr25Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 26))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr26Get();
            }
            if ((expressionId == 27))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr27Get, typedDataContext.ValueType___Expr27Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 28))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr28Get();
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set);
            }
            if ((expressionId == 1))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.Int32>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set);
            }
            if ((expressionId == 3))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr3Get();
            }
            if ((expressionId == 4))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr4Get, typedDataContext.ValueType___Expr4Set);
            }
            if ((expressionId == 5))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr9Get, typedDataContext.ValueType___Expr9Set);
            }
            if ((expressionId == 10))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr11Get, typedDataContext.ValueType___Expr11Set);
            }
            if ((expressionId == 12))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr13Get, typedDataContext.ValueType___Expr13Set);
            }
            if ((expressionId == 14))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr15Get, typedDataContext.ValueType___Expr15Set);
            }
            if ((expressionId == 16))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr16Get();
            }
            if ((expressionId == 17))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr17Get, typedDataContext.ValueType___Expr17Set);
            }
            if ((expressionId == 18))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr18Get();
            }
            if ((expressionId == 19))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr19Get, typedDataContext.ValueType___Expr19Set);
            }
            if ((expressionId == 20))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr20Get();
            }
            if ((expressionId == 21))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr21Get, typedDataContext.ValueType___Expr21Set);
            }
            if ((expressionId == 22))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr22Get();
            }
            if ((expressionId == 23))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true);
                return typedDataContext.GetLocation<System.Int32>(typedDataContext.ValueType___Expr23Get, typedDataContext.ValueType___Expr23Set);
            }
            if ((expressionId == 24))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr24Get();
            }
            if ((expressionId == 25))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr25Get, typedDataContext.ValueType___Expr25Set);
            }
            if ((expressionId == 26))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr26Get();
            }
            if ((expressionId == 27))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.String>(typedDataContext.ValueType___Expr27Get, typedDataContext.ValueType___Expr27Set);
            }
            if ((expressionId == 28))
            {
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr28Get();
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
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 0;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Nombre de personnes : \" + dataTablePersonnes.Rows.Count.ToString", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 1;
                return true;
            }
            if (((((isReference == true) && (type == typeof(int))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 2;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"<HEAD>\" + VbCrLf + \"<META HTTP-EQUIV=\'Content-Type\' CONTENT=\'text/html; charset=UTF8\'" +
                            ">\" + VbCrLf + \"<TITLE>Table des \'personnes\'</TITLE>\" + VbCrLf + \"</HEAD>\" + V" +
                            "bCrLf + \"<BODY>\" + VbCrLf + \"<FONT FACE=\'Arial\'>\" + VbCrLf + \"<TABLE ALIGN=CENTE" +
                            "R BORDER=1 WIDTH=50%>\" + VbCrLf + \"<CAPTION>Table des \'personnes\'</CAPTION>\" + Vb" +
                            "CrLf + \"<TR BGCOLOR=\'Silver\'>\" + VbCrLf + \"<TD ALIGN=LEFT WIDTH=\'40%\'>NOM</TD>\" +" +
                            " VbCrLf + \"<TD ALIGN=LEFT WIDTH=\'40%\'>Prénom</TD>\" + VbCrLf + \"<TD ALIGN=RIGHT WIDT" +
                            "H=\'10%\'>Age</TD>\" + VbCrLf + \"<TD ALIGN=LEFT WIDTH=\'10%\'>Sexe</TD>\" + VbCrLf + \"<" +
                            "/TR>\" +VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 3;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 4;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(System.Collections.IEnumerable))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "dataTablePersonnes.Rows", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 5;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Nom : \" + dataTablePersonnes.Rows(numeroEnregistrement).Item(\"nom\").ToString + " +
                            "VbCrLf + \"Prénom : \" + dataTablePersonnes.Rows(numeroEnregistrement).Item(\"prenom" +
                            "\").ToString + VbCrLf + \"Age : \" + dataTablePersonnes.Rows(numeroEnregistrement).Item" +
                            "(\"age\").ToString + VbCrLf + \"Genre : \" + dataTablePersonnes.Rows(numeroEnregistrement" +
                            ").Item(\"genre\").ToString", false) == 0)) && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 6;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(bool))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement Mod 2 = 1", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 7;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TR BGCOLOR=\'LightGrey\'>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 8;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 9;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TR BGCOLOR=\'Gainsboro\'>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 10;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 11;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TD ALIGN=LEFT>\" + dataTablePersonnes.Rows(numeroEnregistrement).Item" +
                            "(\"nom\").ToString + \"</TD>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 12;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 13;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TD ALIGN=LEFT>\" + dataTablePersonnes.Rows(numeroEnregistrement).Item" +
                            "(\"prenom\").ToString + \"</TD>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 14;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 15;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TD ALIGN=RIGHT>\" + dataTablePersonnes.Rows(numeroEnregistremen" +
                            "t).Item(\"age\").ToString + \"</TD>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 16;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 17;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"<TD ALIGN=LEFT>\" + dataTablePersonnes.Rows(numeroEnregistrement).Item" +
                            "(\"genre\").ToString + \"</TD>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 18;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 19;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"</TR>\" + VbCrLf", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 20;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 21;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(int))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement + 1", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 22;
                return true;
            }
            if (((((isReference == true) && (type == typeof(int))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))
            {
                expressionId = 23;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML + \"</TABLE>\" + VbCrLf + \"</BODY>\" + VbCrLf + \"</HTML>\"", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 24;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 25;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "documentHTML", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 26;
                return true;
            }
            if (((((isReference == true) && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "motDePasseFTP", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 27;
                return true;
            }
            if (((((isReference == false) 
                        && (type == typeof(string))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "motDePasseFTP", false) == 0)) 
                        && global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 28;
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
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree();
            }
            if ((expressionId == 3))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree();
            }
            if ((expressionId == 4))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr4GetTree();
            }
            if ((expressionId == 5))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr6GetTree();
            }
            if ((expressionId == 7))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr7GetTree();
            }
            if ((expressionId == 8))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr8GetTree();
            }
            if ((expressionId == 9))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr9GetTree();
            }
            if ((expressionId == 10))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr10GetTree();
            }
            if ((expressionId == 11))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr11GetTree();
            }
            if ((expressionId == 12))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr12GetTree();
            }
            if ((expressionId == 13))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr13GetTree();
            }
            if ((expressionId == 14))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr14GetTree();
            }
            if ((expressionId == 15))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr15GetTree();
            }
            if ((expressionId == 16))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr16GetTree();
            }
            if ((expressionId == 17))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr17GetTree();
            }
            if ((expressionId == 18))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr18GetTree();
            }
            if ((expressionId == 19))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr19GetTree();
            }
            if ((expressionId == 20))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr20GetTree();
            }
            if ((expressionId == 21))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr21GetTree();
            }
            if ((expressionId == 22))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr22GetTree();
            }
            if ((expressionId == 23))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5(locationReferences)).__Expr23GetTree();
            }
            if ((expressionId == 24))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr24GetTree();
            }
            if ((expressionId == 25))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr25GetTree();
            }
            if ((expressionId == 26))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr26GetTree();
            }
            if ((expressionId == 27))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr27GetTree();
            }
            if ((expressionId == 28))
            {
                return (new global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr28GetTree();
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
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0;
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
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0;
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0;
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int numeroEnregistrement;

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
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

            protected string documentHTML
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

            protected string motDePasseFTP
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

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<System.Data.DataTable>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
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
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)));
                System.Linq.Expressions.Expression<System.Func<int>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr2Get()
            {
                return this.numeroEnregistrement;
            }

            public int ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(int value)
            {
                this.numeroEnregistrement = value;
            }

            public void ValueType___Expr2Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr4Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr4Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr4Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr4Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr25GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr25Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr25Get()
            {
                this.GetValueTypeValues();
                return this.__Expr25Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr25Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr25Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr25Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr27GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_motDePasseFTP", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr27Get()
            {
                return this.motDePasseFTP;
            }

            public string ValueType___Expr27Get()
            {
                this.GetValueTypeValues();
                return this.__Expr27Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr27Set(string value)
            {
                this.motDePasseFTP = value;
            }

            public void ValueType___Expr27Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr27Set(value);
                this.SetValueTypeValues();
            }

            protected override void GetValueTypeValues()
            {
                this.numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((1 + this.locationsOffset)));
                base.GetValueTypeValues();
            }

            protected override void SetValueTypeValues()
            {
                this.SetVariableValue((1 + this.locationsOffset), this.numeroEnregistrement);
                base.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "documentHTML", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "motDePasseFTP", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int numeroEnregistrement;

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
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

            protected string documentHTML
            {
                get
                {
                    return ((string)(this.GetVariableValue((2 + this.locationsOffset))));
                }
            }

            protected string motDePasseFTP
            {
                get
                {
                    return ((string)(this.GetVariableValue((3 + this.locationsOffset))));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[2] {
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("Nombre de personnes : ", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Count", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(object));
                System.Linq.Expressions.Expression<System.Func<object>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<object>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr1Get()
            {
                return ("Nombre de personnes : " + this.dataTablePersonnes.Rows.Count.ToString());
            }

            public object ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Constant("<HEAD>\r\n<META HTTP-EQUIV=\'Content-Type\' CONTENT=\'text/html; charset=UTF8\'>" +
                        "\r\n<TITLE>Table des \'personnes\'</TITLE>\r\n</HEAD>\r\n<BODY>\r\n<FONT FACE=\'Arial\'>" +
                        "\r\n<TABLE ALIGN=CENTER BORDER=1 WIDTH=50%>\r\n<CAPTION>Table des \'personnes\'</CAPTION>" +
                        "\r\n<TR BGCOLOR=\'Silver\'>\r\n<TD ALIGN=LEFT WIDTH=\'40%\'>NOM</TD>\r\n<TD ALIGN=LEFT WIDTH=\'4" +
                        "0%\'>Prénom</TD>\r\n<TD ALIGN=RIGHT WIDTH=\'10%\'>Age</TD>\r\n<TD ALIGN=LEFT WIDTH=\'10%\'>Sexe</" +
                        "TD>\r\n</TR>\r\n", typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr3Get()
            {
                return "<HEAD>\r\n<META HTTP-EQUIV=\'Content-Type\' CONTENT=\'text/html; charset=UTF8\'>\r\n<TITLE>" +
                    "Table des \'personnes\'</TITLE>\r\n</HEAD>\r\n<BODY>\r\n<FONT FACE=\'Arial\'>\r\n<TABLE ALIGN" +
                    "=CENTER BORDER=1 WIDTH=50%>\r\n<CAPTION>Table des \'personnes\'</CAPTION>\r\n<TR BGCOLOR" +
                    "=\'Silver\'>\r\n<TD ALIGN=LEFT WIDTH=\'40%\'>NOM</TD>\r\n<TD ALIGN=LEFT WIDTH=\'40%\'>Prénom</TD>" +
                    "\r\n<TD ALIGN=RIGHT WIDTH=\'10%\'>Age</TD>\r\n<TD ALIGN=LEFT WIDTH=\'10%\'>Sexe</TD>\r\n</TR>\r\n";
            }

            public string ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            internal System.Linq.Expressions.Expression __Expr24GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[2] {
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("</TABLE>\r\n</BODY>\r\n</HTML>", typeof(string)));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr24Get()
            {
                return (this.documentHTML + "</TABLE>\r\n</BODY>\r\n</HTML>");
            }

            public string ValueType___Expr24Get()
            {
                this.GetValueTypeValues();
                return this.__Expr24Get();
            }

            internal System.Linq.Expressions.Expression __Expr26GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr26Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr26Get()
            {
                this.GetValueTypeValues();
                return this.__Expr26Get();
            }

            internal System.Linq.Expressions.Expression __Expr28GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_motDePasseFTP", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr28Get()
            {
                return this.motDePasseFTP;
            }

            public string ValueType___Expr28Get()
            {
                this.GetValueTypeValues();
                return this.__Expr28Get();
            }

            protected override void GetValueTypeValues()
            {
                this.numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((1 + this.locationsOffset)));
                base.GetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "documentHTML", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "motDePasseFTP", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object enregistrement
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "enregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object enregistrement
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "enregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, 
                            offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4.expectedLocationsCount = 4;
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Collections.IEnumerable));
                System.Linq.Expressions.Expression<System.Func<System.Collections.IEnumerable>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<System.Collections.IEnumerable>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Collections.IEnumerable __Expr5Get()
            {
                return this.dataTablePersonnes.Rows;
            }

            public System.Collections.IEnumerable ValueType___Expr5Get()
            {
                base.GetValueTypeValues();
                return this.__Expr5Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 4;
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext5 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext5(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext5(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext5(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object enregistrement
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr9Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr9Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr9Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr9Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr11GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr11Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr11Get()
            {
                this.GetValueTypeValues();
                return this.__Expr11Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr11Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr11Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr11Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr13GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr13Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr13Get()
            {
                this.GetValueTypeValues();
                return this.__Expr13Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr13Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr13Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr13Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr15GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr15Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr15Get()
            {
                this.GetValueTypeValues();
                return this.__Expr15Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr15Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr15Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr15Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr17GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr17Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr17Get()
            {
                this.GetValueTypeValues();
                return this.__Expr17Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr17Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr17Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr17Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr19GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr19Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr19Get()
            {
                this.GetValueTypeValues();
                return this.__Expr19Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr19Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr19Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr19Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr21GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr21Get()
            {
                return this.documentHTML;
            }

            public string ValueType___Expr21Get()
            {
                this.GetValueTypeValues();
                return this.__Expr21Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr21Set(string value)
            {
                this.documentHTML = value;
            }

            public void ValueType___Expr21Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr21Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr23GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)));
                System.Linq.Expressions.Expression<System.Func<int>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr23Get()
            {
                return this.numeroEnregistrement;
            }

            public int ValueType___Expr23Get()
            {
                this.GetValueTypeValues();
                return this.__Expr23Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr23Set(int value)
            {
                this.numeroEnregistrement = value;
            }

            public void ValueType___Expr23Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr23Set(value);
                this.SetValueTypeValues();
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "enregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext5_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext5_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext5_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext5_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object enregistrement
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                            typeof(string[])}, null), System.Linq.Expressions.Expression.NewArrayInit(typeof(string), System.Linq.Expressions.Expression.Constant("Nom : ", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("nom", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("\r\nPrénom : ", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("prenom", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("\r\nAge : ", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("age", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("\r\nGenre : ", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("genre", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(object));
                System.Linq.Expressions.Expression<System.Func<object>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<object>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr6Get()
            {
                return ((((((((("Nom : " 
                                + this.dataTablePersonnes.Rows[this.numeroEnregistrement]["nom"].ToString()) 
                                + "\r\nPrénom : ") 
                                + this.dataTablePersonnes.Rows[this.numeroEnregistrement]["prenom"].ToString()) 
                                + "\r\nAge : ") 
                                + this.dataTablePersonnes.Rows[this.numeroEnregistrement]["age"].ToString()) 
                                + "\r\nGenre : ") 
                                + this.dataTablePersonnes.Rows[this.numeroEnregistrement]["genre"].ToString())));
            }

            public object ValueType___Expr6Get()
            {
                base.GetValueTypeValues();
                return this.__Expr6Get();
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression constantExpression = System.Linq.Expressions.Expression.Constant(1, typeof(int));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Equal(System.Linq.Expressions.Expression.Modulo(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic))), System.Linq.Expressions.Expression.Constant(2, typeof(int))), constantExpression);
                System.Linq.Expressions.Expression<System.Func<bool>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<bool>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public bool __Expr7Get()
            {
                return ((this.numeroEnregistrement % 2) 
                            == 1);
            }

            public bool ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[2] {
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TR BGCOLOR=\'LightGrey\'>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr8Get()
            {
                return (this.documentHTML + "<TR BGCOLOR=\'LightGrey\'>\r\n");
            }

            public string ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }

            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[2] {
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TR BGCOLOR=\'Gainsboro\'>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr10Get()
            {
                return (this.documentHTML + "<TR BGCOLOR=\'Gainsboro\'>\r\n");
            }

            public string ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            internal System.Linq.Expressions.Expression __Expr12GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[4] {
                            typeof(string),
                            typeof(string),
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TD ALIGN=LEFT>", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("nom", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("</TD>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr12Get()
            {
                return ((this.documentHTML + "<TD ALIGN=LEFT>") 
                            + (this.dataTablePersonnes.Rows[this.numeroEnregistrement]["nom"].ToString() + "</TD>\r\n"));
            }

            public string ValueType___Expr12Get()
            {
                this.GetValueTypeValues();
                return this.__Expr12Get();
            }

            internal System.Linq.Expressions.Expression __Expr14GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[4] {
                            typeof(string),
                            typeof(string),
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TD ALIGN=LEFT>", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("prenom", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("</TD>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr14Get()
            {
                return ((this.documentHTML + "<TD ALIGN=LEFT>") 
                            + (this.dataTablePersonnes.Rows[this.numeroEnregistrement]["prenom"].ToString() + "</TD>\r\n"));
            }

            public string ValueType___Expr14Get()
            {
                this.GetValueTypeValues();
                return this.__Expr14Get();
            }

            internal System.Linq.Expressions.Expression __Expr16GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[4] {
                            typeof(string),
                            typeof(string),
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TD ALIGN=RIGHT>", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("age", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("</TD>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr16Get()
            {
                return ((this.documentHTML + "<TD ALIGN=RIGHT>") 
                            + (this.dataTablePersonnes.Rows[this.numeroEnregistrement]["age"].ToString() + "</TD>\r\n"));
            }

            public string ValueType___Expr16Get()
            {
                this.GetValueTypeValues();
                return this.__Expr16Get();
            }

            internal System.Linq.Expressions.Expression __Expr18GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[4] {
                            typeof(string),
                            typeof(string),
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("<TD ALIGN=LEFT>", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTablePersonnes", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), typeof(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null)), typeof(System.Data.DataRowCollection).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(int)}, null), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)))), typeof(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[1] {
                                typeof(string)}, null), System.Linq.Expressions.Expression.Constant("genre", typeof(string))), typeof(object).GetMethod("ToString", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]), System.Linq.Expressions.Expression.Constant("</TD>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr18Get()
            {
                return ((this.documentHTML + "<TD ALIGN=LEFT>") 
                            + (this.dataTablePersonnes.Rows[this.numeroEnregistrement]["genre"].ToString() + "</TD>\r\n"));
            }

            public string ValueType___Expr18Get()
            {
                this.GetValueTypeValues();
                return this.__Expr18Get();
            }

            internal System.Linq.Expressions.Expression __Expr20GetTree()
            {
                System.Linq.Expressions.Expression other = System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.Public), null, new System.Type[2] {
                            typeof(string),
                            typeof(string)}, null), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_documentHTML", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), null, new System.Type[0], null)), System.Linq.Expressions.Expression.Constant("</TR>\r\n", typeof(string)));
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.Convert(other, typeof(string));
                System.Linq.Expressions.Expression<System.Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr20Get()
            {
                return (this.documentHTML + "</TR>\r\n");
            }

            public string ValueType___Expr20Get()
            {
                this.GetValueTypeValues();
                return this.__Expr20Get();
            }

            internal System.Linq.Expressions.Expression __Expr22GetTree()
            {
                System.Linq.Expressions.Expression valueExpression = System.Linq.Expressions.Expression.AddChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)), typeof(global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic))), System.Linq.Expressions.Expression.Constant(1, typeof(int)));
                System.Linq.Expressions.Expression<System.Func<int>> lambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(valueExpression, new System.Linq.Expressions.ParameterExpression[0]);
                return this.RewriteExpressionTree(lambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr22Get()
            {
                return checked(this.numeroEnregistrement + 1);
            }

            public int ValueType___Expr22Get()
            {
                this.GetValueTypeValues();
                return this.__Expr22Get();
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "enregistrement", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext6 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext6(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext6(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext6(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected UiPath.FTP.IFtpSession FtpSession
            {
                get
                {
                    return ((UiPath.FTP.IFtpSession)(this.GetVariableValue((4 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "FtpSession", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(UiPath.FTP.IFtpSession))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext6_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext6_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext6_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext6_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected UiPath.FTP.IFtpSession FtpSession
            {
                get
                {
                    return ((UiPath.FTP.IFtpSession)(this.GetVariableValue((4 + this.locationsOffset))));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "FtpSession", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(UiPath.FTP.IFtpSession))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext7 : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext7(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext7(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext7(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object ContextTarget
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "ContextTarget", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext7_ForReadOnly : global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext7_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext7_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext7_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object ContextTarget
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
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
                global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "ContextTarget", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return global::Namespace_345b.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
