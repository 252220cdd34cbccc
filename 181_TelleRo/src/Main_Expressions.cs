#pragma warning disable

namespace Namespace_121e
{
    /// <summary>
    /// Compiled expressions of TelleRo's Main: matches each VB expression text (with its type and direction)
    /// to an id from 0 to 1 and evaluates it on the workflow's one variable, dataTablePersonnes (slot 0).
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
                dataContextActivities = global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[0] == null)) {compiledDataContextCache[0] = new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true);}
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = ((global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2)(compiledDataContextCache[0]));
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2);
                if ((compiledDataContextCache[1] == null)) {compiledDataContextCache[1] = new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);}
                return ((global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)(compiledDataContextCache[1])).ValueType___Expr1Get();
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
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2 typedDataContext = new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr0Get, typedDataContext.ValueType___Expr0Set);
            }
            if ((expressionId == 1))
            {
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr1Get();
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
                        && global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 0;
                return true;
            }
            if (((((isReference == false) && (type == typeof(object))) 
                        && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Nombre d\'enregistrements : \" + dataTablePersonnes.Rows.Count.ToString", false) == 0)) 
                        && global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 1;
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
                return (new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                return (new global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree();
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
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount));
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
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0;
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
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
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
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1 : global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount));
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
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0;
                return global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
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
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0;
                return global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2 : global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount));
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

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 1)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 1);
                }
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 1;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                return global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset((locations.Count - global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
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

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 1)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 1);
                }
                global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 1;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                return global::Namespace_121e.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

    }
}
